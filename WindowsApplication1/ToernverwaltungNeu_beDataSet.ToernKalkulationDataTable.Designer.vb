Partial Public Class ToernverwaltungNeu_beDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernKalkulationDataTable
        Inherits Global.System.Data.TypedTableBase(Of ToernKalkulationRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnToern As Global.System.Data.DataColumn
        
        Private columnHinFlugNr As Global.System.Data.DataColumn
        
        Private columnHinFlugDatum As Global.System.Data.DataColumn
        
        Private columnRueFlugNr As Global.System.Data.DataColumn
        
        Private columnRueFlugDatum As Global.System.Data.DataColumn
        
        Private columnFlugpreis As Global.System.Data.DataColumn
        
        Private columnAutoanreisekosten As Global.System.Data.DataColumn
        
        Private columnMarinaanfahrt As Global.System.Data.DataColumn
        
        Private columnMarinarueckfahrt As Global.System.Data.DataColumn
        
        Private columnEinkaufstaxi As Global.System.Data.DataColumn
        
        Private columnCharterkosten As Global.System.Data.DataColumn
        
        Private columnHaftpflichtversicherung As Global.System.Data.DataColumn
        
        Private columnUnfallversicherung As Global.System.Data.DataColumn
        
        Private columnRechtsschutzversicherung As Global.System.Data.DataColumn
        
        Private columnBeschlagnahmerisiko As Global.System.Data.DataColumn
        
        Private columnKautionsversicherung As Global.System.Data.DataColumn
        
        Private columnRücktrittsversicherung As Global.System.Data.DataColumn
        
        Private columnTreibstoff As Global.System.Data.DataColumn
        
        Private columnBunkern As Global.System.Data.DataColumn
        
        Private columnLandmahlzeiten As Global.System.Data.DataColumn
        
        Private columnMarinakosten As Global.System.Data.DataColumn
        
        Private columnCrewanzahl As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnLeihwagen As Global.System.Data.DataColumn
        
        Private columnSkipperVersicherung As Global.System.Data.DataColumn
        
        Private columnSkipperCharterkosten As Global.System.Data.DataColumn
        
        Private columnSkipperBordkassa As Global.System.Data.DataColumn
        
        Private columnFlughafen As Global.System.Data.DataColumn
        
        Private columnSonstigekosten As Global.System.Data.DataColumn
        
        Private columnBoot As Global.System.Data.DataColumn
        
        Private columnCrewanteil As Global.System.Data.DataColumn
        
        Private columnBruttoChartVerAnteil As Global.System.Data.DataColumn
        
        Private columnNettoChartVerAnteil As Global.System.Data.DataColumn
        
        Private columnRabatt1 As Global.System.Data.DataColumn
        
        Private columnRabatt2 As Global.System.Data.DataColumn
        
        Private columnAussenborder As Global.System.Data.DataColumn
        
        Private columnPermit As Global.System.Data.DataColumn
        
        Private columnEndreinigung As Global.System.Data.DataColumn
        
        Private columnSkipperverdienst As Global.System.Data.DataColumn
        
        Private columnToernanfang As Global.System.Data.DataColumn
        
        Private columnToernende As Global.System.Data.DataColumn
        
        Private columnSkipper As Global.System.Data.DataColumn
        
        Private columnRoute As Global.System.Data.DataColumn
        
        Private columnReserve1 As Global.System.Data.DataColumn
        
        Private columnReserve2 As Global.System.Data.DataColumn
        
        Private columnReserve3 As Global.System.Data.DataColumn
        
        Private columnReserve4 As Global.System.Data.DataColumn
        
        Private columnReserve5 As Global.System.Data.DataColumn
        
        Private columnFolgeschadenversicherung As Global.System.Data.DataColumn
        
        Private columnStornoversicherung As Global.System.Data.DataColumn
        
        Private columnStornoPerz As Global.System.Data.DataColumn
        
        Private columnIDToern As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowChanging As ToernKalkulationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowChanged As ToernKalkulationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowDeleting As ToernKalkulationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowDeleted As ToernKalkulationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddToernKalkulationRow( _
                    ByVal Toern As String,  _
                    ByVal HinFlugNr As String,  _
                    ByVal HinFlugDatum As Date,  _
                    ByVal RueFlugNr As String,  _
                    ByVal RueFlugDatum As Date,  _
                    ByVal Flugpreis As Decimal,  _
                    ByVal Autoanreisekosten As Decimal,  _
                    ByVal Marinaanfahrt As Decimal,  _
                    ByVal Marinarueckfahrt As Decimal,  _
                    ByVal Einkaufstaxi As Decimal,  _
                    ByVal Charterkosten As Decimal,  _
                    ByVal Haftpflichtversicherung As Decimal,  _
                    ByVal Unfallversicherung As Decimal,  _
                    ByVal Rechtsschutzversicherung As Decimal,  _
                    ByVal Beschlagnahmerisiko As Decimal,  _
                    ByVal Kautionsversicherung As Decimal,  _
                    ByVal Rücktrittsversicherung As Decimal,  _
                    ByVal Treibstoff As Decimal,  _
                    ByVal Bunkern As Decimal,  _
                    ByVal Landmahlzeiten As Decimal,  _
                    ByVal Marinakosten As Decimal,  _
                    ByVal Crewanzahl As Integer,  _
                    ByVal Bemerkung As String,  _
                    ByVal Leihwagen As Decimal,  _
                    ByVal SkipperVersicherung As Boolean,  _
                    ByVal SkipperCharterkosten As Boolean,  _
                    ByVal SkipperBordkassa As Boolean,  _
                    ByVal Flughafen As String,  _
                    ByVal Sonstigekosten As Decimal,  _
                    ByVal Boot As String,  _
                    ByVal Crewanteil As Decimal,  _
                    ByVal BruttoChartVerAnteil As Decimal,  _
                    ByVal NettoChartVerAnteil As Decimal,  _
                    ByVal Rabatt1 As String,  _
                    ByVal Rabatt2 As String,  _
                    ByVal Aussenborder As Decimal,  _
                    ByVal Permit As Decimal,  _
                    ByVal Endreinigung As Decimal,  _
                    ByVal Skipperverdienst As Decimal,  _
                    ByVal Toernanfang As Date,  _
                    ByVal Toernende As Date,  _
                    ByVal Skipper As String,  _
                    ByVal Route As String,  _
                    ByVal Reserve1 As String,  _
                    ByVal Reserve2 As String,  _
                    ByVal Reserve3 As Decimal,  _
                    ByVal Reserve4 As Decimal,  _
                    ByVal Reserve5 As Decimal,  _
                    ByVal Folgeschadenversicherung As Decimal,  _
                    ByVal Stornoversicherung As Boolean,  _
                    ByVal StornoPerz As String,  _
                    ByVal IDToern As String) As ToernKalkulationRow
            Dim rowToernKalkulationRow As ToernKalkulationRow = CType(Me.NewRow,ToernKalkulationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Toern, HinFlugNr, HinFlugDatum, RueFlugNr, RueFlugDatum, Flugpreis, Autoanreisekosten, Marinaanfahrt, Marinarueckfahrt, Einkaufstaxi, Charterkosten, Haftpflichtversicherung, Unfallversicherung, Rechtsschutzversicherung, Beschlagnahmerisiko, Kautionsversicherung, Rücktrittsversicherung, Treibstoff, Bunkern, Landmahlzeiten, Marinakosten, Crewanzahl, Bemerkung, Leihwagen, SkipperVersicherung, SkipperCharterkosten, SkipperBordkassa, Flughafen, Sonstigekosten, Boot, Crewanteil, BruttoChartVerAnteil, NettoChartVerAnteil, Rabatt1, Rabatt2, Aussenborder, Permit, Endreinigung, Skipperverdienst, Toernanfang, Toernende, Skipper, Route, Reserve1, Reserve2, Reserve3, Reserve4, Reserve5, Folgeschadenversicherung, Stornoversicherung, StornoPerz, IDToern}
            rowToernKalkulationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowToernKalkulationRow)
            Return rowToernKalkulationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ToernKalkulationRow
            Return CType(Me.Rows.Find(New Object() {ID}),ToernKalkulationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ToernKalkulationDataTable = CType(MyBase.Clone,ToernKalkulationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ToernKalkulationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnToern = MyBase.Columns("Toern")
            Me.columnHinFlugNr = MyBase.Columns("HinFlugNr")
            Me.columnHinFlugDatum = MyBase.Columns("HinFlugDatum")
            Me.columnRueFlugNr = MyBase.Columns("RueFlugNr")
            Me.columnRueFlugDatum = MyBase.Columns("RueFlugDatum")
            Me.columnFlugpreis = MyBase.Columns("Flugpreis")
            Me.columnAutoanreisekosten = MyBase.Columns("Autoanreisekosten")
            Me.columnMarinaanfahrt = MyBase.Columns("Marinaanfahrt")
            Me.columnMarinarueckfahrt = MyBase.Columns("Marinarueckfahrt")
            Me.columnEinkaufstaxi = MyBase.Columns("Einkaufstaxi")
            Me.columnCharterkosten = MyBase.Columns("Charterkosten")
            Me.columnHaftpflichtversicherung = MyBase.Columns("Haftpflichtversicherung")
            Me.columnUnfallversicherung = MyBase.Columns("Unfallversicherung")
            Me.columnRechtsschutzversicherung = MyBase.Columns("Rechtsschutzversicherung")
            Me.columnBeschlagnahmerisiko = MyBase.Columns("Beschlagnahmerisiko")
            Me.columnKautionsversicherung = MyBase.Columns("Kautionsversicherung")
            Me.columnRücktrittsversicherung = MyBase.Columns("Rücktrittsversicherung")
            Me.columnTreibstoff = MyBase.Columns("Treibstoff")
            Me.columnBunkern = MyBase.Columns("Bunkern")
            Me.columnLandmahlzeiten = MyBase.Columns("Landmahlzeiten")
            Me.columnMarinakosten = MyBase.Columns("Marinakosten")
            Me.columnCrewanzahl = MyBase.Columns("Crewanzahl")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnLeihwagen = MyBase.Columns("Leihwagen")
            Me.columnSkipperVersicherung = MyBase.Columns("SkipperVersicherung")
            Me.columnSkipperCharterkosten = MyBase.Columns("SkipperCharterkosten")
            Me.columnSkipperBordkassa = MyBase.Columns("SkipperBordkassa")
            Me.columnFlughafen = MyBase.Columns("Flughafen")
            Me.columnSonstigekosten = MyBase.Columns("Sonstigekosten")
            Me.columnBoot = MyBase.Columns("Boot")
            Me.columnCrewanteil = MyBase.Columns("Crewanteil")
            Me.columnBruttoChartVerAnteil = MyBase.Columns("BruttoChartVerAnteil")
            Me.columnNettoChartVerAnteil = MyBase.Columns("NettoChartVerAnteil")
            Me.columnRabatt1 = MyBase.Columns("Rabatt1")
            Me.columnRabatt2 = MyBase.Columns("Rabatt2")
            Me.columnAussenborder = MyBase.Columns("Aussenborder")
            Me.columnPermit = MyBase.Columns("Permit")
            Me.columnEndreinigung = MyBase.Columns("Endreinigung")
            Me.columnSkipperverdienst = MyBase.Columns("Skipperverdienst")
            Me.columnToernanfang = MyBase.Columns("Toernanfang")
            Me.columnToernende = MyBase.Columns("Toernende")
            Me.columnSkipper = MyBase.Columns("Skipper")
            Me.columnRoute = MyBase.Columns("Route")
            Me.columnReserve1 = MyBase.Columns("Reserve1")
            Me.columnReserve2 = MyBase.Columns("Reserve2")
            Me.columnReserve3 = MyBase.Columns("Reserve3")
            Me.columnReserve4 = MyBase.Columns("Reserve4")
            Me.columnReserve5 = MyBase.Columns("Reserve5")
            Me.columnFolgeschadenversicherung = MyBase.Columns("Folgeschadenversicherung")
            Me.columnStornoversicherung = MyBase.Columns("Stornoversicherung")
            Me.columnStornoPerz = MyBase.Columns("StornoPerz")
            Me.columnIDToern = MyBase.Columns("IDToern")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnToern = New Global.System.Data.DataColumn("Toern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToern)
            Me.columnHinFlugNr = New Global.System.Data.DataColumn("HinFlugNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHinFlugNr)
            Me.columnHinFlugDatum = New Global.System.Data.DataColumn("HinFlugDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHinFlugDatum)
            Me.columnRueFlugNr = New Global.System.Data.DataColumn("RueFlugNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRueFlugNr)
            Me.columnRueFlugDatum = New Global.System.Data.DataColumn("RueFlugDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRueFlugDatum)
            Me.columnFlugpreis = New Global.System.Data.DataColumn("Flugpreis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlugpreis)
            Me.columnAutoanreisekosten = New Global.System.Data.DataColumn("Autoanreisekosten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoanreisekosten)
            Me.columnMarinaanfahrt = New Global.System.Data.DataColumn("Marinaanfahrt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarinaanfahrt)
            Me.columnMarinarueckfahrt = New Global.System.Data.DataColumn("Marinarueckfahrt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarinarueckfahrt)
            Me.columnEinkaufstaxi = New Global.System.Data.DataColumn("Einkaufstaxi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinkaufstaxi)
            Me.columnCharterkosten = New Global.System.Data.DataColumn("Charterkosten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharterkosten)
            Me.columnHaftpflichtversicherung = New Global.System.Data.DataColumn("Haftpflichtversicherung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaftpflichtversicherung)
            Me.columnUnfallversicherung = New Global.System.Data.DataColumn("Unfallversicherung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnfallversicherung)
            Me.columnRechtsschutzversicherung = New Global.System.Data.DataColumn("Rechtsschutzversicherung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechtsschutzversicherung)
            Me.columnBeschlagnahmerisiko = New Global.System.Data.DataColumn("Beschlagnahmerisiko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschlagnahmerisiko)
            Me.columnKautionsversicherung = New Global.System.Data.DataColumn("Kautionsversicherung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKautionsversicherung)
            Me.columnRücktrittsversicherung = New Global.System.Data.DataColumn("Rücktrittsversicherung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRücktrittsversicherung)
            Me.columnTreibstoff = New Global.System.Data.DataColumn("Treibstoff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreibstoff)
            Me.columnBunkern = New Global.System.Data.DataColumn("Bunkern", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunkern)
            Me.columnLandmahlzeiten = New Global.System.Data.DataColumn("Landmahlzeiten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandmahlzeiten)
            Me.columnMarinakosten = New Global.System.Data.DataColumn("Marinakosten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarinakosten)
            Me.columnCrewanzahl = New Global.System.Data.DataColumn("Crewanzahl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewanzahl)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnLeihwagen = New Global.System.Data.DataColumn("Leihwagen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeihwagen)
            Me.columnSkipperVersicherung = New Global.System.Data.DataColumn("SkipperVersicherung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipperVersicherung)
            Me.columnSkipperCharterkosten = New Global.System.Data.DataColumn("SkipperCharterkosten", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipperCharterkosten)
            Me.columnSkipperBordkassa = New Global.System.Data.DataColumn("SkipperBordkassa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipperBordkassa)
            Me.columnFlughafen = New Global.System.Data.DataColumn("Flughafen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlughafen)
            Me.columnSonstigekosten = New Global.System.Data.DataColumn("Sonstigekosten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstigekosten)
            Me.columnBoot = New Global.System.Data.DataColumn("Boot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoot)
            Me.columnCrewanteil = New Global.System.Data.DataColumn("Crewanteil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewanteil)
            Me.columnBruttoChartVerAnteil = New Global.System.Data.DataColumn("BruttoChartVerAnteil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBruttoChartVerAnteil)
            Me.columnNettoChartVerAnteil = New Global.System.Data.DataColumn("NettoChartVerAnteil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoChartVerAnteil)
            Me.columnRabatt1 = New Global.System.Data.DataColumn("Rabatt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatt1)
            Me.columnRabatt2 = New Global.System.Data.DataColumn("Rabatt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatt2)
            Me.columnAussenborder = New Global.System.Data.DataColumn("Aussenborder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAussenborder)
            Me.columnPermit = New Global.System.Data.DataColumn("Permit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermit)
            Me.columnEndreinigung = New Global.System.Data.DataColumn("Endreinigung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndreinigung)
            Me.columnSkipperverdienst = New Global.System.Data.DataColumn("Skipperverdienst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipperverdienst)
            Me.columnToernanfang = New Global.System.Data.DataColumn("Toernanfang", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToernanfang)
            Me.columnToernende = New Global.System.Data.DataColumn("Toernende", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToernende)
            Me.columnSkipper = New Global.System.Data.DataColumn("Skipper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipper)
            Me.columnRoute = New Global.System.Data.DataColumn("Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoute)
            Me.columnReserve1 = New Global.System.Data.DataColumn("Reserve1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve1)
            Me.columnReserve2 = New Global.System.Data.DataColumn("Reserve2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve2)
            Me.columnReserve3 = New Global.System.Data.DataColumn("Reserve3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve3)
            Me.columnReserve4 = New Global.System.Data.DataColumn("Reserve4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve4)
            Me.columnReserve5 = New Global.System.Data.DataColumn("Reserve5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve5)
            Me.columnFolgeschadenversicherung = New Global.System.Data.DataColumn("Folgeschadenversicherung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolgeschadenversicherung)
            Me.columnStornoversicherung = New Global.System.Data.DataColumn("Stornoversicherung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStornoversicherung)
            Me.columnStornoPerz = New Global.System.Data.DataColumn("StornoPerz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStornoPerz)
            Me.columnIDToern = New Global.System.Data.DataColumn("IDToern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDToern)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnToern.MaxLength = 255
            Me.columnHinFlugNr.MaxLength = 255
            Me.columnRueFlugNr.MaxLength = 255
            Me.columnBemerkung.MaxLength = 536870910
            Me.columnFlughafen.MaxLength = 255
            Me.columnBoot.MaxLength = 255
            Me.columnRabatt1.MaxLength = 255
            Me.columnRabatt2.MaxLength = 255
            Me.columnSkipper.MaxLength = 255
            Me.columnRoute.MaxLength = 536870910
            Me.columnReserve1.MaxLength = 255
            Me.columnReserve2.MaxLength = 255
            Me.columnStornoPerz.MaxLength = 255
            Me.columnIDToern.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewToernKalkulationRow() As ToernKalkulationRow
            Return CType(Me.NewRow,ToernKalkulationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ToernKalkulationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ToernKalkulationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ToernKalkulationRowChanged(Me, New ToernKalkulationRowChangeEvent(CType(e.Row,ToernKalkulationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ToernKalkulationRowChanging(Me, New ToernKalkulationRowChangeEvent(CType(e.Row,ToernKalkulationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ToernKalkulationRowDeleted(Me, New ToernKalkulationRowChangeEvent(CType(e.Row,ToernKalkulationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ToernKalkulationRowDeleting(Me, New ToernKalkulationRowChangeEvent(CType(e.Row,ToernKalkulationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveToernKalkulationRow(ByVal row As ToernKalkulationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ToernverwaltungNeu_beDataSet = New ToernverwaltungNeu_beDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ToernKalkulationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
