Option Strict Off
Option Explicit On

Partial Public Class ExportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BootEDataTable
        Inherits Global.System.Data.TypedTableBase(Of BootERow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBootname As Global.System.Data.DataColumn
        
        Private columnMarke As Global.System.Data.DataColumn
        
        Private columnSchiffstyp As Global.System.Data.DataColumn
        
        Private columnKielart As Global.System.Data.DataColumn
        
        Private columnSchiffsnummer As Global.System.Data.DataColumn
        
        Private columnDurchfahrtshoehe As Global.System.Data.DataColumn
        
        Private columnLänge As Global.System.Data.DataColumn
        
        Private columnBreite As Global.System.Data.DataColumn
        
        Private columnVerdrängung As Global.System.Data.DataColumn
        
        Private columnTiefgang As Global.System.Data.DataColumn
        
        Private columnGroßsegel As Global.System.Data.DataColumn
        
        Private columnVorsegel As Global.System.Data.DataColumn
        
        Private columnWassertank As Global.System.Data.DataColumn
        
        Private columnDieseltank As Global.System.Data.DataColumn
        
        Private columnStarterbatterie As Global.System.Data.DataColumn
        
        Private columnServicebatterie As Global.System.Data.DataColumn
        
        Private columnKabinenanzahl As Global.System.Data.DataColumn
        
        Private columnKojenanzahl As Global.System.Data.DataColumn
        
        Private columnNassraeumeanzahl As Global.System.Data.DataColumn
        
        Private columnMotor As Global.System.Data.DataColumn
        
        Private columnKaution As Global.System.Data.DataColumn
        
        Private columnBild As Global.System.Data.DataColumn
        
        Private columnCharterfirma As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columntest As Global.System.Data.DataColumn
        
        Private columnGrosssegelart As Global.System.Data.DataColumn
        
        Private columnBaujahr As Global.System.Data.DataColumn
        
        Private columnMarinaort As Global.System.Data.DataColumn
        
        Private columnMarina As Global.System.Data.DataColumn
        
        Private columnAnsprechsperson As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnRadar As Global.System.Data.DataColumn
        
        Private columnBugstrahlruder As Global.System.Data.DataColumn
        
        Private columnClubnachlas As Global.System.Data.DataColumn
        
        Private columnMMSI As Global.System.Data.DataColumn
        
        Private columnHeizung As Global.System.Data.DataColumn
        
        Private columnKlimaanlage As Global.System.Data.DataColumn
        
        Private columnR1 As Global.System.Data.DataColumn
        
        Private columnR2 As Global.System.Data.DataColumn
        
        Private columnR3 As Global.System.Data.DataColumn
        
        Private columnMotoryacht As Global.System.Data.DataColumn
        
        Private columnSegelyacht As Global.System.Data.DataColumn
        
        Private columnReinigung As Global.System.Data.DataColumn
        
        Private columnBettzeug As Global.System.Data.DataColumn
        
        Private columnAussenborder As Global.System.Data.DataColumn
        
        Private columnGas As Global.System.Data.DataColumn
        
        Private columnSpinaker As Global.System.Data.DataColumn
        
        Private columnPermit As Global.System.Data.DataColumn
        
        Private columnMarinakosten As Global.System.Data.DataColumn
        
        Private columnSonstigeKosten As Global.System.Data.DataColumn
        
        Private columnInverter As Global.System.Data.DataColumn
        
        Private columnWiFi As Global.System.Data.DataColumn
        
        Private columnVerbrauch As Global.System.Data.DataColumn
        
        Private columnVerbrauchLiterproSm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharterfirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharterfirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property testColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrosssegelartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrosssegelart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaujahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaujahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarinaortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarinaort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnsprechspersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnsprechsperson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RadarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BugstrahlruderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBugstrahlruder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubnachlasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubnachlas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MMSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeizungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeizung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KlimaanlageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKlimaanlage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MotoryachtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotoryacht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SegelyachtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegelyacht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReinigungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReinigung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BettzeugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBettzeug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AussenborderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAussenborder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpinakerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpinaker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PermitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarinakostenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarinakosten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonstigeKostenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstigeKosten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InverterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInverter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WiFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWiFi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VerbrauchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerbrauch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VerbrauchLiterproSmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerbrauchLiterproSm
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BootERow
            Get
                Return CType(Me.Rows(index),BootERow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BootERowChanging As BootERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BootERowChanged As BootERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BootERowDeleting As BootERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BootERowDeleted As BootERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBootERow(ByVal row As BootERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBootERow( _
                    ByVal Bootname As String,  _
                    ByVal Marke As String,  _
                    ByVal Schiffstyp As String,  _
                    ByVal Kielart As String,  _
                    ByVal Schiffsnummer As String,  _
                    ByVal Durchfahrtshoehe As String,  _
                    ByVal Länge As String,  _
                    ByVal Breite As String,  _
                    ByVal Verdrängung As String,  _
                    ByVal Tiefgang As String,  _
                    ByVal Großsegel As String,  _
                    ByVal Vorsegel As String,  _
                    ByVal Wassertank As Integer,  _
                    ByVal Dieseltank As Integer,  _
                    ByVal Starterbatterie As Integer,  _
                    ByVal Servicebatterie As Integer,  _
                    ByVal Kabinenanzahl As Integer,  _
                    ByVal Kojenanzahl As Integer,  _
                    ByVal Nassraeumeanzahl As Integer,  _
                    ByVal Motor As Integer,  _
                    ByVal Kaution As Decimal,  _
                    ByVal Bild As String,  _
                    ByVal Charterfirma As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal test As String,  _
                    ByVal Grosssegelart As String,  _
                    ByVal Baujahr As Integer,  _
                    ByVal Marinaort As String,  _
                    ByVal Marina As String,  _
                    ByVal Ansprechsperson As String,  _
                    ByVal Mobile As String,  _
                    ByVal Radar As Boolean,  _
                    ByVal Bugstrahlruder As Boolean,  _
                    ByVal Clubnachlas As Boolean,  _
                    ByVal MMSI As String,  _
                    ByVal Heizung As Boolean,  _
                    ByVal Klimaanlage As Boolean,  _
                    ByVal R1 As String,  _
                    ByVal R2 As String,  _
                    ByVal R3 As String,  _
                    ByVal Motoryacht As Boolean,  _
                    ByVal Segelyacht As Boolean,  _
                    ByVal Reinigung As Decimal,  _
                    ByVal Bettzeug As Decimal,  _
                    ByVal Aussenborder As Decimal,  _
                    ByVal Gas As Decimal,  _
                    ByVal Spinaker As Decimal,  _
                    ByVal Permit As Decimal,  _
                    ByVal Marinakosten As Decimal,  _
                    ByVal SonstigeKosten As Decimal,  _
                    ByVal Inverter As Decimal,  _
                    ByVal WiFi As Decimal,  _
                    ByVal Verbrauch As Single,  _
                    ByVal VerbrauchLiterproSm As Single) As BootERow
            Dim rowBootERow As BootERow = CType(Me.NewRow,BootERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Bootname, Marke, Schiffstyp, Kielart, Schiffsnummer, Durchfahrtshoehe, Länge, Breite, Verdrängung, Tiefgang, Großsegel, Vorsegel, Wassertank, Dieseltank, Starterbatterie, Servicebatterie, Kabinenanzahl, Kojenanzahl, Nassraeumeanzahl, Motor, Kaution, Bild, Charterfirma, Bemerkung, test, Grosssegelart, Baujahr, Marinaort, Marina, Ansprechsperson, Mobile, Radar, Bugstrahlruder, Clubnachlas, MMSI, Heizung, Klimaanlage, R1, R2, R3, Motoryacht, Segelyacht, Reinigung, Bettzeug, Aussenborder, Gas, Spinaker, Permit, Marinakosten, SonstigeKosten, Inverter, WiFi, Verbrauch, VerbrauchLiterproSm}
            rowBootERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBootERow)
            Return rowBootERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As BootERow
            Return CType(Me.Rows.Find(New Object() {ID}),BootERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BootEDataTable = CType(MyBase.Clone,BootEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BootEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBootname = MyBase.Columns("Bootname")
            Me.columnMarke = MyBase.Columns("Marke")
            Me.columnSchiffstyp = MyBase.Columns("Schiffstyp")
            Me.columnKielart = MyBase.Columns("Kielart")
            Me.columnSchiffsnummer = MyBase.Columns("Schiffsnummer")
            Me.columnDurchfahrtshoehe = MyBase.Columns("Durchfahrtshoehe")
            Me.columnLänge = MyBase.Columns("Länge")
            Me.columnBreite = MyBase.Columns("Breite")
            Me.columnVerdrängung = MyBase.Columns("Verdrängung")
            Me.columnTiefgang = MyBase.Columns("Tiefgang")
            Me.columnGroßsegel = MyBase.Columns("Großsegel")
            Me.columnVorsegel = MyBase.Columns("Vorsegel")
            Me.columnWassertank = MyBase.Columns("Wassertank")
            Me.columnDieseltank = MyBase.Columns("Dieseltank")
            Me.columnStarterbatterie = MyBase.Columns("Starterbatterie")
            Me.columnServicebatterie = MyBase.Columns("Servicebatterie")
            Me.columnKabinenanzahl = MyBase.Columns("Kabinenanzahl")
            Me.columnKojenanzahl = MyBase.Columns("Kojenanzahl")
            Me.columnNassraeumeanzahl = MyBase.Columns("Nassraeumeanzahl")
            Me.columnMotor = MyBase.Columns("Motor")
            Me.columnKaution = MyBase.Columns("Kaution")
            Me.columnBild = MyBase.Columns("Bild")
            Me.columnCharterfirma = MyBase.Columns("Charterfirma")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columntest = MyBase.Columns("test")
            Me.columnGrosssegelart = MyBase.Columns("Grosssegelart")
            Me.columnBaujahr = MyBase.Columns("Baujahr")
            Me.columnMarinaort = MyBase.Columns("Marinaort")
            Me.columnMarina = MyBase.Columns("Marina")
            Me.columnAnsprechsperson = MyBase.Columns("Ansprechsperson")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnRadar = MyBase.Columns("Radar")
            Me.columnBugstrahlruder = MyBase.Columns("Bugstrahlruder")
            Me.columnClubnachlas = MyBase.Columns("Clubnachlas")
            Me.columnMMSI = MyBase.Columns("MMSI")
            Me.columnHeizung = MyBase.Columns("Heizung")
            Me.columnKlimaanlage = MyBase.Columns("Klimaanlage")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
            Me.columnMotoryacht = MyBase.Columns("Motoryacht")
            Me.columnSegelyacht = MyBase.Columns("Segelyacht")
            Me.columnReinigung = MyBase.Columns("Reinigung")
            Me.columnBettzeug = MyBase.Columns("Bettzeug")
            Me.columnAussenborder = MyBase.Columns("Aussenborder")
            Me.columnGas = MyBase.Columns("Gas")
            Me.columnSpinaker = MyBase.Columns("Spinaker")
            Me.columnPermit = MyBase.Columns("Permit")
            Me.columnMarinakosten = MyBase.Columns("Marinakosten")
            Me.columnSonstigeKosten = MyBase.Columns("SonstigeKosten")
            Me.columnInverter = MyBase.Columns("Inverter")
            Me.columnWiFi = MyBase.Columns("WiFi")
            Me.columnVerbrauch = MyBase.Columns("Verbrauch")
            Me.columnVerbrauchLiterproSm = MyBase.Columns("VerbrauchLiterproSm")
        End Sub
        
    End Class
    
End Class
