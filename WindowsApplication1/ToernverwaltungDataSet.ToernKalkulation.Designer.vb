Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ToernKalkulationRowChangeEventHandler(ByVal sender As Object, ByVal e As ToernKalkulationRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        
        Private columnAussenborder As Global.System.Data.DataColumn
        
        Private columnEndreinigung As Global.System.Data.DataColumn
        
        Private columnRabatt1 As Global.System.Data.DataColumn
        
        Private columnRabatt2 As Global.System.Data.DataColumn
        
        Private columnPermit As Global.System.Data.DataColumn
        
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
        
        Private columnStornoPerzent As Global.System.Data.DataColumn
        
        Private columnStornoPerz As Global.System.Data.DataColumn
        
        Private columnBruttoChartVerAnteil As Global.System.Data.DataColumn
        
        Private columnNettoChartVerAnteil As Global.System.Data.DataColumn
        
        Private columnIDToern As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ToernKalkulation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeschlagnahmerisikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeschlagnahmerisiko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KautionsversicherungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKautionsversicherung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RücktrittsversicherungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRücktrittsversicherung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TreibstoffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreibstoff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunkernColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandmahlzeitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandmahlzeiten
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
        Public ReadOnly Property CrewanzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewanzahl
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
        Public ReadOnly Property LeihwagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeihwagen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkipperVersicherungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipperVersicherung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkipperCharterkostenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipperCharterkosten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkipperBordkassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipperBordkassa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlughafenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlughafen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonstigekostenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstigekosten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BootColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewanteilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewanteil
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
        Public ReadOnly Property EndreinigungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndreinigung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rabatt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabatt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rabatt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabatt2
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
        Public ReadOnly Property SkipperverdienstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipperverdienst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToernanfangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToernanfang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToernendeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToernende
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkipperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reserve1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reserve2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reserve3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reserve4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reserve5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FolgeschadenversicherungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolgeschadenversicherung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StornoversicherungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStornoversicherung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StornoPerzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStornoPerzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StornoPerzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStornoPerz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BruttoChartVerAnteilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBruttoChartVerAnteil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettoChartVerAnteilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettoChartVerAnteil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDToernColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDToern
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowChanging As ToernKalkulationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowChanged As ToernKalkulationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowDeleting As ToernKalkulationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ToernKalkulationRowDeleted As ToernKalkulationRowChangeEventHandler
    End Class
    
    Partial Public Class ToernKalkulationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableToernKalkulation = CType(Me.Table,ToernKalkulationDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ToernKalkulationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ToernKalkulationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ToernKalkulationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class
