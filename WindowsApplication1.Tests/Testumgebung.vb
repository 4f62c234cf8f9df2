Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

' Jeder Test mit Datenbanken bekommt einen eigenen Ordner mit Datenbanken aus den ausgelieferten
' Schemas; Arbeitsverzeichnis und DataDirectory zeigen darauf, wie beim Start im Programmordner.
Public Module Testumgebung

    Public Function NeuerOrdner() As String
        Dim ordner = Path.Combine(Path.GetTempPath(), "toern-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        Environment.CurrentDirectory = ordner
        AppDomain.CurrentDomain.SetData("DataDirectory", ordner)
        Return ordner
    End Function

    ' Legt die Datenbank datei aus dem Schema an und führt danach zusatz (SQL aus Daten\) aus.
    Public Sub Datenbank(ByVal ordner As String, ByVal datei As String, ByVal schema As String, Optional ByVal zusatz As String = Nothing)
        Dim sql = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datenbank", schema & ".sql"))
        If zusatz IsNot Nothing Then sql &= File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Daten", zusatz & ".sql"))
        Using verbindung As New SqliteConnection("Data Source=" & Path.Combine(ordner, datei))
            verbindung.Open()
            Using befehl = verbindung.CreateCommand()
                befehl.CommandText = sql
                befehl.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Abfrage(ByVal datei As String, ByVal sql As String) As DataTable
        Dim tabelle As New DataTable
        Using verbindung As New SqliteConnection("Data Source=" & datei & ";FailIfMissing=True")
            verbindung.Open()
            Using adapter As New SqliteDataAdapter(sql, verbindung)
                adapter.Fill(tabelle)
            End Using
        End Using
        Return tabelle
    End Function

    ' Löst das Click-Ereignis eines Steuerelements aus, wie ein Klick des Benutzers.
    Public Sub Klick(ByVal steuerelement As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(steuerelement, New Object() {EventArgs.Empty})
    End Sub

    Public Function Feld(ByVal formular As Object, ByVal name As String) As Object
        Return formular.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(formular)
    End Function

    ' Beantwortet die Meldungen (MsgBox) der Reihe nach mit den gegebenen Antworten, danach mit OK,
    ' und merkt sich ihre Texte.
    Public Class Meldungen
        Implements IDisposable
        Public ReadOnly Texte As New List(Of String)
        Private ReadOnly antworten As Queue(Of DialogResult)
        Private WithEvents uhr As New Timer With {.Interval = 50}

        Public Sub New(ByVal ParamArray antwort() As DialogResult)
            antworten = New Queue(Of DialogResult)(antwort)
            uhr.Start()
        End Sub

        Private Sub uhr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles uhr.Tick
            For Each formular As Form In Application.OpenForms
                If formular.GetType().Name = "MessageBoxForm" AndAlso formular.Visible Then
                    Texte.Add(CStr(Feld(formular, "msgbox_text")))
                    formular.DialogResult = If(antworten.Count > 0, antworten.Dequeue(), DialogResult.OK)
                    Exit For
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            uhr.Dispose()
        End Sub
    End Class

End Module
