Partial Public Class ToernverwaltungNeu_beDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernnameDataTable
        Inherits Global.System.Data.TypedTableBase(Of ToernnameRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddToernnameRow( _
                    ByVal DatumVon As Date,  _
                    ByVal DatumBis As Date,  _
                    ByVal Ausgangsmarina As String,  _
                    ByVal EndeMarina As String,  _
                    ByVal Toernbezeichnung As String,  _
                    ByVal smSegel As String,  _
                    ByVal smMotor As String,  _
                    ByVal smGesamt As String,  _
                    ByVal Nachtfahrten As String,  _
                    ByVal Nachtansteuerungen As String,  _
                    ByVal Bordtage As String,  _
                    ByVal ausserhalbFB2 As String,  _
                    ByVal ausserhalbFB3 As String,  _
                    ByVal Tornbericht As String,  _
                    ByVal Bootsname As String,  _
                    ByVal Skipper As String,  _
                    ByVal letzterSegeltag As Boolean,  _
                    ByVal Bemerkung As String,  _
                    ByVal Bordkassa As String,  _
                    ByVal Route As String,  _
                    ByVal Logbuch As String,  _
                    ByVal R1 As String,  _
                    ByVal R2 As String,  _
                    ByVal R3 As String,  _
                    ByVal IDToern As String,  _
                    ByVal Nachtfahrtvon1 As String,  _
                    ByVal Nachtfahrtbis1 As String,  _
                    ByVal Sm1 As String,  _
                    ByVal NachtfDatumvon1 As Date,  _
                    ByVal NachtZeitvon1 As String,  _
                    ByVal NachtfDatumbis1 As Date,  _
                    ByVal NachtZeitbis1 As String,  _
                    ByVal NachtFahrtvon2 As String,  _
                    ByVal NachtFahrtbis2 As String,  _
                    ByVal SM2 As String,  _
                    ByVal NachtDatumvon2 As Date,  _
                    ByVal NachtZeitvon2 As String,  _
                    ByVal NachtDatumbis2 As Date,  _
                    ByVal NachtZeitbis2 As String,  _
                    ByVal Std50Start As String,  _
                    ByVal Std50Ziel As String,  _
                    ByVal Std50SmGes As String,  _
                    ByVal Std50smFB2 As String,  _
                    ByVal Std50DatumStart As Date,  _
                    ByVal Std50ZeitStart As String,  _
                    ByVal Std50DatumZiel As Date,  _
                    ByVal Std50ZeitZiel As String,  _
                    ByVal GezHafen1 As String,  _
                    ByVal GezDatum1 As Date,  _
                    ByVal GezZeit1 As String,  _
                    ByVal GezHafen2 As String,  _
                    ByVal GezDatum2 As Date,  _
                    ByVal GezZeit2 As String,  _
                    ByVal FB4Start As String,  _
                    ByVal FB4Ziel As String,  _
                    ByVal FB4SmGes As String,  _
                    ByVal FB4SmFb3 As String,  _
                    ByVal FB4DatumStart As Date,  _
                    ByVal FB4ZeitStart As String,  _
                    ByVal FB4DatumZiel As Date,  _
                    ByVal FB4ZeitZiel As String,  _
                    ByVal Revier As String,  _
                    ByVal VerbrauchproToern As Single) As ToernnameRow
            Dim rowToernnameRow As ToernnameRow = CType(Me.NewRow,ToernnameRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatumVon, DatumBis, Ausgangsmarina, EndeMarina, Toernbezeichnung, smSegel, smMotor, smGesamt, Nachtfahrten, Nachtansteuerungen, Bordtage, ausserhalbFB2, ausserhalbFB3, Tornbericht, Bootsname, Skipper, letzterSegeltag, Bemerkung, Bordkassa, Route, Logbuch, R1, R2, R3, IDToern, Nachtfahrtvon1, Nachtfahrtbis1, Sm1, NachtfDatumvon1, NachtZeitvon1, NachtfDatumbis1, NachtZeitbis1, NachtFahrtvon2, NachtFahrtbis2, SM2, NachtDatumvon2, NachtZeitvon2, NachtDatumbis2, NachtZeitbis2, Std50Start, Std50Ziel, Std50SmGes, Std50smFB2, Std50DatumStart, Std50ZeitStart, Std50DatumZiel, Std50ZeitZiel, GezHafen1, GezDatum1, GezZeit1, GezHafen2, GezDatum2, GezZeit2, FB4Start, FB4Ziel, FB4SmGes, FB4SmFb3, FB4DatumStart, FB4ZeitStart, FB4DatumZiel, FB4ZeitZiel, Revier, VerbrauchproToern}
            rowToernnameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowToernnameRow)
            Return rowToernnameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ToernnameRow
            Return CType(Me.Rows.Find(New Object() {ID}),ToernnameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ToernnameDataTable = CType(MyBase.Clone,ToernnameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ToernnameDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDatumVon = MyBase.Columns("DatumVon")
            Me.columnDatumBis = MyBase.Columns("DatumBis")
            Me.columnAusgangsmarina = MyBase.Columns("Ausgangsmarina")
            Me.columnEndeMarina = MyBase.Columns("EndeMarina")
            Me.columnToernbezeichnung = MyBase.Columns("Toernbezeichnung")
            Me.columnsmSegel = MyBase.Columns("smSegel")
            Me.columnsmMotor = MyBase.Columns("smMotor")
            Me.columnsmGesamt = MyBase.Columns("smGesamt")
            Me.columnNachtfahrten = MyBase.Columns("Nachtfahrten")
            Me.columnNachtansteuerungen = MyBase.Columns("Nachtansteuerungen")
            Me.columnBordtage = MyBase.Columns("Bordtage")
            Me.columnausserhalbFB2 = MyBase.Columns("ausserhalbFB2")
            Me.columnausserhalbFB3 = MyBase.Columns("ausserhalbFB3")
            Me.columnTornbericht = MyBase.Columns("Tornbericht")
            Me.columnBootsname = MyBase.Columns("Bootsname")
            Me.columnSkipper = MyBase.Columns("Skipper")
            Me.columnletzterSegeltag = MyBase.Columns("letzterSegeltag")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnBordkassa = MyBase.Columns("Bordkassa")
            Me.columnRoute = MyBase.Columns("Route")
            Me.columnLogbuch = MyBase.Columns("Logbuch")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
            Me.columnIDToern = MyBase.Columns("IDToern")
            Me.columnNachtfahrtvon1 = MyBase.Columns("Nachtfahrtvon1")
            Me.columnNachtfahrtbis1 = MyBase.Columns("Nachtfahrtbis1")
            Me.columnSm1 = MyBase.Columns("Sm1")
            Me.columnNachtfDatumvon1 = MyBase.Columns("NachtfDatumvon1")
            Me.columnNachtZeitvon1 = MyBase.Columns("NachtZeitvon1")
            Me.columnNachtfDatumbis1 = MyBase.Columns("NachtfDatumbis1")
            Me.columnNachtZeitbis1 = MyBase.Columns("NachtZeitbis1")
            Me.columnNachtFahrtvon2 = MyBase.Columns("NachtFahrtvon2")
            Me.columnNachtFahrtbis2 = MyBase.Columns("NachtFahrtbis2")
            Me.columnSM2 = MyBase.Columns("SM2")
            Me.columnNachtDatumvon2 = MyBase.Columns("NachtDatumvon2")
            Me.columnNachtZeitvon2 = MyBase.Columns("NachtZeitvon2")
            Me.columnNachtDatumbis2 = MyBase.Columns("NachtDatumbis2")
            Me.columnNachtZeitbis2 = MyBase.Columns("NachtZeitbis2")
            Me.columnStd50Start = MyBase.Columns("Std50Start")
            Me.columnStd50Ziel = MyBase.Columns("Std50Ziel")
            Me.columnStd50SmGes = MyBase.Columns("Std50SmGes")
            Me.columnStd50smFB2 = MyBase.Columns("Std50smFB2")
            Me.columnStd50DatumStart = MyBase.Columns("Std50DatumStart")
            Me.columnStd50ZeitStart = MyBase.Columns("Std50ZeitStart")
            Me.columnStd50DatumZiel = MyBase.Columns("Std50DatumZiel")
            Me.columnStd50ZeitZiel = MyBase.Columns("Std50ZeitZiel")
            Me.columnGezHafen1 = MyBase.Columns("GezHafen1")
            Me.columnGezDatum1 = MyBase.Columns("GezDatum1")
            Me.columnGezZeit1 = MyBase.Columns("GezZeit1")
            Me.columnGezHafen2 = MyBase.Columns("GezHafen2")
            Me.columnGezDatum2 = MyBase.Columns("GezDatum2")
            Me.columnGezZeit2 = MyBase.Columns("GezZeit2")
            Me.columnFB4Start = MyBase.Columns("FB4Start")
            Me.columnFB4Ziel = MyBase.Columns("FB4Ziel")
            Me.columnFB4SmGes = MyBase.Columns("FB4SmGes")
            Me.columnFB4SmFb3 = MyBase.Columns("FB4SmFb3")
            Me.columnFB4DatumStart = MyBase.Columns("FB4DatumStart")
            Me.columnFB4ZeitStart = MyBase.Columns("FB4ZeitStart")
            Me.columnFB4DatumZiel = MyBase.Columns("FB4DatumZiel")
            Me.columnFB4ZeitZiel = MyBase.Columns("FB4ZeitZiel")
            Me.columnRevier = MyBase.Columns("Revier")
            Me.columnVerbrauchproToern = MyBase.Columns("VerbrauchproToern")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDatumVon = New Global.System.Data.DataColumn("DatumVon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVon)
            Me.columnDatumBis = New Global.System.Data.DataColumn("DatumBis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumBis)
            Me.columnAusgangsmarina = New Global.System.Data.DataColumn("Ausgangsmarina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAusgangsmarina)
            Me.columnEndeMarina = New Global.System.Data.DataColumn("EndeMarina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndeMarina)
            Me.columnToernbezeichnung = New Global.System.Data.DataColumn("Toernbezeichnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToernbezeichnung)
            Me.columnsmSegel = New Global.System.Data.DataColumn("smSegel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmSegel)
            Me.columnsmMotor = New Global.System.Data.DataColumn("smMotor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmMotor)
            Me.columnsmGesamt = New Global.System.Data.DataColumn("smGesamt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmGesamt)
            Me.columnNachtfahrten = New Global.System.Data.DataColumn("Nachtfahrten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfahrten)
            Me.columnNachtansteuerungen = New Global.System.Data.DataColumn("Nachtansteuerungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtansteuerungen)
            Me.columnBordtage = New Global.System.Data.DataColumn("Bordtage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordtage)
            Me.columnausserhalbFB2 = New Global.System.Data.DataColumn("ausserhalbFB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnausserhalbFB2)
            Me.columnausserhalbFB3 = New Global.System.Data.DataColumn("ausserhalbFB3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnausserhalbFB3)
            Me.columnTornbericht = New Global.System.Data.DataColumn("Tornbericht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTornbericht)
            Me.columnBootsname = New Global.System.Data.DataColumn("Bootsname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBootsname)
            Me.columnSkipper = New Global.System.Data.DataColumn("Skipper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipper)
            Me.columnletzterSegeltag = New Global.System.Data.DataColumn("letzterSegeltag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnletzterSegeltag)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnBordkassa = New Global.System.Data.DataColumn("Bordkassa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordkassa)
            Me.columnRoute = New Global.System.Data.DataColumn("Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoute)
            Me.columnLogbuch = New Global.System.Data.DataColumn("Logbuch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogbuch)
            Me.columnR1 = New Global.System.Data.DataColumn("R1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1)
            Me.columnR2 = New Global.System.Data.DataColumn("R2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR2)
            Me.columnR3 = New Global.System.Data.DataColumn("R3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR3)
            Me.columnIDToern = New Global.System.Data.DataColumn("IDToern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDToern)
            Me.columnNachtfahrtvon1 = New Global.System.Data.DataColumn("Nachtfahrtvon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfahrtvon1)
            Me.columnNachtfahrtbis1 = New Global.System.Data.DataColumn("Nachtfahrtbis1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfahrtbis1)
            Me.columnSm1 = New Global.System.Data.DataColumn("Sm1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSm1)
            Me.columnNachtfDatumvon1 = New Global.System.Data.DataColumn("NachtfDatumvon1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfDatumvon1)
            Me.columnNachtZeitvon1 = New Global.System.Data.DataColumn("NachtZeitvon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitvon1)
            Me.columnNachtfDatumbis1 = New Global.System.Data.DataColumn("NachtfDatumbis1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfDatumbis1)
            Me.columnNachtZeitbis1 = New Global.System.Data.DataColumn("NachtZeitbis1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitbis1)
            Me.columnNachtFahrtvon2 = New Global.System.Data.DataColumn("NachtFahrtvon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtFahrtvon2)
            Me.columnNachtFahrtbis2 = New Global.System.Data.DataColumn("NachtFahrtbis2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtFahrtbis2)
            Me.columnSM2 = New Global.System.Data.DataColumn("SM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM2)
            Me.columnNachtDatumvon2 = New Global.System.Data.DataColumn("NachtDatumvon2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtDatumvon2)
            Me.columnNachtZeitvon2 = New Global.System.Data.DataColumn("NachtZeitvon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitvon2)
            Me.columnNachtDatumbis2 = New Global.System.Data.DataColumn("NachtDatumbis2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtDatumbis2)
            Me.columnNachtZeitbis2 = New Global.System.Data.DataColumn("NachtZeitbis2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitbis2)
            Me.columnStd50Start = New Global.System.Data.DataColumn("Std50Start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50Start)
            Me.columnStd50Ziel = New Global.System.Data.DataColumn("Std50Ziel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50Ziel)
            Me.columnStd50SmGes = New Global.System.Data.DataColumn("Std50SmGes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50SmGes)
            Me.columnStd50smFB2 = New Global.System.Data.DataColumn("Std50smFB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50smFB2)
            Me.columnStd50DatumStart = New Global.System.Data.DataColumn("Std50DatumStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50DatumStart)
            Me.columnStd50ZeitStart = New Global.System.Data.DataColumn("Std50ZeitStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50ZeitStart)
            Me.columnStd50DatumZiel = New Global.System.Data.DataColumn("Std50DatumZiel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50DatumZiel)
            Me.columnStd50ZeitZiel = New Global.System.Data.DataColumn("Std50ZeitZiel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50ZeitZiel)
            Me.columnGezHafen1 = New Global.System.Data.DataColumn("GezHafen1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezHafen1)
            Me.columnGezDatum1 = New Global.System.Data.DataColumn("GezDatum1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezDatum1)
            Me.columnGezZeit1 = New Global.System.Data.DataColumn("GezZeit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezZeit1)
            Me.columnGezHafen2 = New Global.System.Data.DataColumn("GezHafen2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezHafen2)
            Me.columnGezDatum2 = New Global.System.Data.DataColumn("GezDatum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezDatum2)
            Me.columnGezZeit2 = New Global.System.Data.DataColumn("GezZeit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezZeit2)
            Me.columnFB4Start = New Global.System.Data.DataColumn("FB4Start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4Start)
            Me.columnFB4Ziel = New Global.System.Data.DataColumn("FB4Ziel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4Ziel)
            Me.columnFB4SmGes = New Global.System.Data.DataColumn("FB4SmGes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4SmGes)
            Me.columnFB4SmFb3 = New Global.System.Data.DataColumn("FB4SmFb3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4SmFb3)
            Me.columnFB4DatumStart = New Global.System.Data.DataColumn("FB4DatumStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4DatumStart)
            Me.columnFB4ZeitStart = New Global.System.Data.DataColumn("FB4ZeitStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4ZeitStart)
            Me.columnFB4DatumZiel = New Global.System.Data.DataColumn("FB4DatumZiel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4DatumZiel)
            Me.columnFB4ZeitZiel = New Global.System.Data.DataColumn("FB4ZeitZiel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4ZeitZiel)
            Me.columnRevier = New Global.System.Data.DataColumn("Revier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevier)
            Me.columnVerbrauchproToern = New Global.System.Data.DataColumn("VerbrauchproToern", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerbrauchproToern)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnAusgangsmarina.MaxLength = 255
            Me.columnEndeMarina.MaxLength = 255
            Me.columnToernbezeichnung.MaxLength = 255
            Me.columnsmSegel.MaxLength = 255
            Me.columnsmMotor.MaxLength = 255
            Me.columnsmGesamt.MaxLength = 255
            Me.columnNachtfahrten.MaxLength = 255
            Me.columnNachtansteuerungen.MaxLength = 255
            Me.columnBordtage.MaxLength = 255
            Me.columnausserhalbFB2.MaxLength = 255
            Me.columnausserhalbFB3.MaxLength = 255
            Me.columnTornbericht.MaxLength = 255
            Me.columnBootsname.MaxLength = 255
            Me.columnSkipper.MaxLength = 255
            Me.columnBemerkung.MaxLength = 536870910
            Me.columnBordkassa.MaxLength = 255
            Me.columnRoute.MaxLength = 536870910
            Me.columnLogbuch.MaxLength = 255
            Me.columnR1.MaxLength = 255
            Me.columnR2.MaxLength = 255
            Me.columnR3.MaxLength = 255
            Me.columnIDToern.MaxLength = 255
            Me.columnNachtfahrtvon1.MaxLength = 255
            Me.columnNachtfahrtbis1.MaxLength = 255
            Me.columnSm1.MaxLength = 255
            Me.columnNachtZeitvon1.MaxLength = 255
            Me.columnNachtZeitbis1.MaxLength = 255
            Me.columnNachtFahrtvon2.MaxLength = 255
            Me.columnNachtFahrtbis2.MaxLength = 255
            Me.columnSM2.MaxLength = 255
            Me.columnNachtZeitvon2.MaxLength = 255
            Me.columnNachtZeitbis2.MaxLength = 255
            Me.columnStd50Start.MaxLength = 255
            Me.columnStd50Ziel.MaxLength = 255
            Me.columnStd50SmGes.MaxLength = 255
            Me.columnStd50smFB2.MaxLength = 255
            Me.columnStd50ZeitStart.MaxLength = 255
            Me.columnStd50ZeitZiel.MaxLength = 255
            Me.columnGezHafen1.MaxLength = 255
            Me.columnGezZeit1.MaxLength = 255
            Me.columnGezHafen2.MaxLength = 255
            Me.columnGezZeit2.MaxLength = 255
            Me.columnFB4Start.MaxLength = 255
            Me.columnFB4Ziel.MaxLength = 255
            Me.columnFB4SmGes.MaxLength = 255
            Me.columnFB4SmFb3.MaxLength = 255
            Me.columnFB4ZeitStart.MaxLength = 255
            Me.columnFB4ZeitZiel.MaxLength = 255
            Me.columnRevier.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewToernnameRow() As ToernnameRow
            Return CType(Me.NewRow,ToernnameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ToernnameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ToernnameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ToernnameRowChanged(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ToernnameRowChanging(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ToernnameRowDeleted(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ToernnameRowDeleting(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveToernnameRow(ByVal row As ToernnameRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
