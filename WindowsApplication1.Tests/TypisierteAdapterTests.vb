Imports System.IO
Imports System.Reflection
Imports WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters

' Die typisierten Insert/Update der TableAdapter schreiben einen Satz in ToernverwaltungNeu.mdb;
' jeder Wert muss in seiner Spalte ankommen (die Parameter stehen nach Index in den Befehlen).
Public Class TypisierteAdapterTests

    ' Ein Wert je Parametertyp; Texte tragen den Spaltennamen, damit eine Verwechslung auffällt.
    Private Function Wert(ByVal parameter As ParameterInfo, ByVal runde As Integer) As Object
        ' Nullable parameter types are reduced to their base type, so an Integer? parameter gets
        ' an Integer value.
        Dim art = If(Nullable.GetUnderlyingType(parameter.ParameterType), parameter.ParameterType)
        ' The round shifts each value, so Update writes something other than Insert. A parameter
        ' Bootname becomes "Bootname0" then "Bootname1", Integer goes from 7 to 8, Decimal from
        ' 12.5 to 13.5, and the date from 1 May to 2 May.
        If art Is GetType(String) Then Return parameter.Name & runde
        If art Is GetType(Integer) Then Return 7 + runde
        If art Is GetType(Decimal) Then Return 12.5D + runde
        If art Is GetType(Single) Then Return 1.5F + runde
        If art Is GetType(Date) Then Return New Date(2024, 5, 1 + runde)
        If art Is GetType(Boolean) Then Return runde = 0
        Throw New NotSupportedException(art.Name)
    End Function

    Private Function Aufruf(ByVal adapter As Object, ByVal methode As String, ByVal id As Object) As Integer
        ' This picks the first overload with more than one parameter, which is the overload taking
        ' column values rather than a single row or table.
        Dim m = adapter.GetType().GetMethods().First(Function(x) x.Name = methode AndAlso x.GetParameters().Length > 1)
        Dim werte = m.GetParameters().Select(Function(p)
                                                 ' Original_ID gets the key of the inserted row.
                                                 ' Every other Original_X gets the round-0 value of
                                                 ' X, which is what Insert wrote, so the update's
                                                 ' original values match the stored row.
                                                 If p.Name = "Original_ID" Then Return id
                                                 If p.Name.StartsWith("Original_") Then Return Wert(m.GetParameters().First(Function(q) q.Name = p.Name.Substring(9)), 0)
                                                 Return Wert(p, If(methode = "Update", 1, 0))
                                             End Function).ToArray()
        ' The result is the number of affected rows, which must be 1.
        Return CInt(m.Invoke(adapter, werte))
    End Function

    ''' <summary>
    ''' Every Insert parameter is compared by name with its column in the first row. Numbers are
    ''' compared as Double to 3 decimals, so Single, Decimal and stored numeric types can still
    ''' match.
    ''' </summary>
    Private Sub Pruefen(ByVal datei As String, ByVal tabelle As String, ByVal adapter As Object, ByVal runde As Integer)
        Dim zeile = Abfrage(datei, "select * from " & tabelle).Rows(0)
        For Each p In adapter.GetType().GetMethods().First(Function(x) x.Name = "Insert" AndAlso x.GetParameters().Length > 1).GetParameters()
            Dim soll = Wert(p, runde)
            Dim ist = zeile(p.Name)
            If TypeOf soll Is Date OrElse TypeOf soll Is String OrElse TypeOf soll Is Boolean Then
                Assert.Equal(soll, ist)
            Else
                Assert.Equal(Convert.ToDouble(soll), Convert.ToDouble(ist), 3)
            End If
        Next
    End Sub

    <Fact>
    Public Sub Insert_und_Update_von_Boot_ToernKalkulation_und_Toernname_schreiben_jede_Spalte()
        Dim ordner = NeuerOrdner()
        Datenbank(ordner, "ToernverwaltungNeu.mdb", "Toernverwaltung")
        Dim datei = Path.Combine(ordner, "ToernverwaltungNeu.mdb")
        For Each eintrag In {New Object() {"Boot", New BootTableAdapter()}, New Object() {"ToernKalkulation", New ToernKalkulationTableAdapter()}, New Object() {"Toernname", New ToernnameTableAdapter()}}
            Dim tabelle = CStr(eintrag(0)), adapter = eintrag(1)
            Assert.Equal(1, Aufruf(adapter, "Insert", Nothing))
            Pruefen(datei, tabelle, adapter, 0)
            ' Toernname is only inserted; its Update is not called.
            If tabelle <> "Toernname" Then
                ' After Insert the table holds exactly one row, so the first ID is the inserted
                ' row's key.
                Dim id = CInt(Abfrage(datei, "select ID from " & tabelle).Rows(0)(0))
                Assert.Equal(1, Aufruf(adapter, "Update", id))
                Pruefen(datei, tabelle, adapter, 1)
            End If
        Next
    End Sub

End Class
