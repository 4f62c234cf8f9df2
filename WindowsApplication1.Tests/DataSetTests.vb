' CrewbesprechungDataSet und dsLogbuch: eine Zeile über das generierte AddXRow kommt mit ihren
' Werten aus der typisierten Tabelle zurück.
Public Class DataSetTests

    ''' <summary>
    ''' Each test adds a single row through the generated AddXRow call with arguments in column
    ''' order, then reads it back at index 0. The asserts check that chosen arguments land in the
    ''' columns of the same name.
    ''' </summary>
    <Fact>
    Public Sub CrewbesprechungDataSet_haelt_eine_AnRueckReise_Zeile()
        Dim ds As New WindowsApplication1.CrewbesprechungDataSet
        ds.AnRueckReise.AddAnRueckReiseRow("Kornati 2023", "Hansi", "Split", "Bus", "14:00", "", "FB2", "10:00", "0664", "", "", "")
        Dim zeile = ds.AnRueckReise(0)
        Assert.Equal(1, ds.AnRueckReise.Count)
        Assert.Equal("Kornati 2023", zeile.Toernname)
        Assert.Equal("Hansi", zeile.CW_Name)
        Assert.Equal("0664", zeile.CW_Telefon)
        ' Assert.Same shows that FindByID returns the row instance the table already holds under
        ' its generated ID key, not a new row.
        Assert.Same(zeile, ds.AnRueckReise.FindByID(zeile.ID))
    End Sub

    <Fact>
    Public Sub dsLogbuch_haelt_eine_BootLog_Zeile()
        Dim ds As New WindowsApplication1.dsLogbuch
        ' The six arguments fill the columns in order, so "seestern.jpg" as the last argument must
        ' arrive in BootsBild.
        ds.BootLog.AddBootLogRow("Seestern", "Volvo", "Zodiac", "5 PS", "GFK", "seestern.jpg")
        Dim zeile = ds.BootLog(0)
        Assert.Equal(1, ds.BootLog.Count)
        Assert.Equal("Seestern", zeile.Bootname)
        Assert.Equal("Volvo", zeile.Motormarke)
        Assert.Equal("seestern.jpg", zeile.BootsBild)
    End Sub

End Class
