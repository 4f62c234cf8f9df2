Option Strict Off
Option Explicit On

Partial Public Class ExportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernnameEDataTable
        Inherits Global.System.Data.TypedTableBase(Of ToernnameERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR3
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
        Public ReadOnly Property NachtfDatumbis1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfDatumbis1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfZeitbis1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfZeitbis1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nachtfahrtvon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfahrtvon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nachtfahrtbis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfahrtbis2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsm2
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
        Public ReadOnly Property NachtfZeitvon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfZeitvon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfDatumvon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfDatumvon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfZeitvon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfZeitvon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfDatumbis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfDatumbis2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfZeitbis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfZeitbis2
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
        Public ReadOnly Property Std50StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50Start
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
        Public ReadOnly Property Std50smGesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd50smGes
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
        Public ReadOnly Property GezHafen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGezHafen1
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
        Public ReadOnly Property FB4SmFB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB4SmFB3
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ToernnameERow
            Get
                Return CType(Me.Rows(index),ToernnameERow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameERowChanging As ToernnameERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameERowChanged As ToernnameERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameERowDeleting As ToernnameERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernnameERowDeleted As ToernnameERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddToernnameERow(ByVal row As ToernnameERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddToernnameERow(ByVal DatumVon As Date, ByVal DatumBis As Date, ByVal Ausgangsmarina As String, ByVal EndeMarina As String, ByVal Toernbezeichnung As String, ByVal smSegel As String, ByVal smMotor As String, ByVal smGesamt As String, ByVal Nachtfahrten As String, ByVal Nachtansteuerungen As String, ByVal Bordtage As String, ByVal ausserhalbFB2 As String, ByVal ausserhalbFB3 As String, ByVal Bootsname As String, ByVal Skipper As String, ByVal letzterSegeltag As Boolean, ByVal Bemerkung As String, ByVal Bordkassa As String, ByVal Route As String, ByVal Tornbericht As String, ByVal Logbuch As String, ByVal R1 As String, ByVal R2 As String, ByVal R3 As String, ByVal Nachtfahrtvon1 As String, ByVal Nachtfahrtbis1 As String, ByVal NachtfDatumbis1 As Date, ByVal NachtfZeitbis1 As String, ByVal Nachtfahrtvon2 As String, ByVal Nachtfahrtbis2 As String, ByVal sm1 As String, ByVal sm2 As String, ByVal NachtfDatumvon1 As Date, ByVal NachtfZeitvon1 As String, ByVal NachtfDatumvon2 As Date, ByVal NachtfZeitvon2 As String, ByVal NachtfDatumbis2 As Date, ByVal NachtfZeitbis2 As String, ByVal Std50Ziel As String, ByVal Std50Start As String, ByVal Std50DatumStart As Date, ByVal Std50ZeitStart As String, ByVal Std50DatumZiel As Date, ByVal Std50ZeitZiel As String, ByVal Std50smGes As String, ByVal Std50smFB2 As String, ByVal GezDatum1 As Date, ByVal GezZeit1 As String, ByVal GezHafen1 As String, ByVal GezHafen2 As String, ByVal GezDatum2 As Date, ByVal GezZeit2 As String, ByVal FB4Start As String, ByVal FB4Ziel As String, ByVal FB4SmGes As String, ByVal FB4SmFB3 As String, ByVal FB4DatumStart As Date, ByVal FB4ZeitStart As String, ByVal FB4DatumZiel As Date, ByVal FB4ZeitZiel As String, ByVal Revier As String) As ToernnameERow
            Dim rowToernnameERow As ToernnameERow = CType(Me.NewRow,ToernnameERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatumVon, DatumBis, Ausgangsmarina, EndeMarina, Toernbezeichnung, smSegel, smMotor, smGesamt, Nachtfahrten, Nachtansteuerungen, Bordtage, ausserhalbFB2, ausserhalbFB3, Bootsname, Skipper, letzterSegeltag, Bemerkung, Bordkassa, Route, Tornbericht, Logbuch, R1, R2, R3, Nachtfahrtvon1, Nachtfahrtbis1, NachtfDatumbis1, NachtfZeitbis1, Nachtfahrtvon2, Nachtfahrtbis2, sm1, sm2, NachtfDatumvon1, NachtfZeitvon1, NachtfDatumvon2, NachtfZeitvon2, NachtfDatumbis2, NachtfZeitbis2, Std50Ziel, Std50Start, Std50DatumStart, Std50ZeitStart, Std50DatumZiel, Std50ZeitZiel, Std50smGes, Std50smFB2, GezDatum1, GezZeit1, GezHafen1, GezHafen2, GezDatum2, GezZeit2, FB4Start, FB4Ziel, FB4SmGes, FB4SmFB3, FB4DatumStart, FB4ZeitStart, FB4DatumZiel, FB4ZeitZiel, Revier}
            rowToernnameERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowToernnameERow)
            Return rowToernnameERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ToernnameERow
            Return CType(Me.Rows.Find(New Object() {ID}),ToernnameERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ToernnameEDataTable = CType(MyBase.Clone,ToernnameEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ToernnameEDataTable()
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
            Me.columnBootsname = MyBase.Columns("Bootsname")
            Me.columnSkipper = MyBase.Columns("Skipper")
            Me.columnletzterSegeltag = MyBase.Columns("letzterSegeltag")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnBordkassa = MyBase.Columns("Bordkassa")
            Me.columnRoute = MyBase.Columns("Route")
            Me.columnTornbericht = MyBase.Columns("Tornbericht")
            Me.columnLogbuch = MyBase.Columns("Logbuch")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
            Me.columnNachtfahrtvon1 = MyBase.Columns("Nachtfahrtvon1")
            Me.columnNachtfahrtbis1 = MyBase.Columns("Nachtfahrtbis1")
            Me.columnNachtfDatumbis1 = MyBase.Columns("NachtfDatumbis1")
            Me.columnNachtfZeitbis1 = MyBase.Columns("NachtfZeitbis1")
            Me.columnNachtfahrtvon2 = MyBase.Columns("Nachtfahrtvon2")
            Me.columnNachtfahrtbis2 = MyBase.Columns("Nachtfahrtbis2")
            Me.columnsm1 = MyBase.Columns("sm1")
            Me.columnsm2 = MyBase.Columns("sm2")
            Me.columnNachtfDatumvon1 = MyBase.Columns("NachtfDatumvon1")
            Me.columnNachtfZeitvon1 = MyBase.Columns("NachtfZeitvon1")
            Me.columnNachtfDatumvon2 = MyBase.Columns("NachtfDatumvon2")
            Me.columnNachtfZeitvon2 = MyBase.Columns("NachtfZeitvon2")
            Me.columnNachtfDatumbis2 = MyBase.Columns("NachtfDatumbis2")
            Me.columnNachtfZeitbis2 = MyBase.Columns("NachtfZeitbis2")
            Me.columnStd50Ziel = MyBase.Columns("Std50Ziel")
            Me.columnStd50Start = MyBase.Columns("Std50Start")
            Me.columnStd50DatumStart = MyBase.Columns("Std50DatumStart")
            Me.columnStd50ZeitStart = MyBase.Columns("Std50ZeitStart")
            Me.columnStd50DatumZiel = MyBase.Columns("Std50DatumZiel")
            Me.columnStd50ZeitZiel = MyBase.Columns("Std50ZeitZiel")
            Me.columnStd50smGes = MyBase.Columns("Std50smGes")
            Me.columnStd50smFB2 = MyBase.Columns("Std50smFB2")
            Me.columnGezDatum1 = MyBase.Columns("GezDatum1")
            Me.columnGezZeit1 = MyBase.Columns("GezZeit1")
            Me.columnGezHafen1 = MyBase.Columns("GezHafen1")
            Me.columnGezHafen2 = MyBase.Columns("GezHafen2")
            Me.columnGezDatum2 = MyBase.Columns("GezDatum2")
            Me.columnGezZeit2 = MyBase.Columns("GezZeit2")
            Me.columnFB4Start = MyBase.Columns("FB4Start")
            Me.columnFB4Ziel = MyBase.Columns("FB4Ziel")
            Me.columnFB4SmGes = MyBase.Columns("FB4SmGes")
            Me.columnFB4SmFB3 = MyBase.Columns("FB4SmFB3")
            Me.columnFB4DatumStart = MyBase.Columns("FB4DatumStart")
            Me.columnFB4ZeitStart = MyBase.Columns("FB4ZeitStart")
            Me.columnFB4DatumZiel = MyBase.Columns("FB4DatumZiel")
            Me.columnFB4ZeitZiel = MyBase.Columns("FB4ZeitZiel")
            Me.columnRevier = MyBase.Columns("Revier")
        End Sub
        
    End Class
    
End Class
