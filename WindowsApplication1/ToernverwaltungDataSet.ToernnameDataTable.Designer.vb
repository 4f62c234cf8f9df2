Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernnameDataTable
        Inherits Global.System.Data.TypedTableBase(Of ToernnameRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDToernColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDToern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nachtfahrtvon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfahrtvon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nachtfahrtbis1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfahrtbis1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfDatumvon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfDatumvon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtZeitvon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtZeitvon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfDatumbis1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfDatumbis1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtZeitbis1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtZeitbis1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtFahrtvon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtFahrtvon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtFahrtbis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtFahrtbis2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtDatumvon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtDatumvon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtZeitvon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtZeitvon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtDatumbis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtDatumbis2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtZeitbis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtZeitbis2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50ZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50Ziel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50SmGesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50SmGes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50smFB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50smFB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50DatumStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50DatumStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50ZeitStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50ZeitStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50DatumZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50DatumZiel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Std50ZeitZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50ZeitZiel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GezHafen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGezHafen1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GezDatum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGezDatum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GezZeit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGezZeit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GezHafen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGezHafen2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GezDatum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGezDatum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GezZeit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGezZeit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4ZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4Ziel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4SmGesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4SmGes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4SmFb3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4SmFb3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4DatumStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4DatumStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4ZeitStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4ZeitStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4DatumZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4DatumZiel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FB4ZeitZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4ZeitZiel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VerbrauchproToernColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerbrauchproToern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ToernnameRow
            Get
                Return CType(Me.Rows(index),ToernnameRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameRowChanging As ToernnameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameRowChanged As ToernnameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameRowDeleting As ToernnameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameRowDeleted As ToernnameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddToernnameRow(ByVal row As ToernnameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddToernnameRow( _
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
        
    End Class
    
End Class
