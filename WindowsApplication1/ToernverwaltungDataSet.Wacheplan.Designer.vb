Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WacheplanRowChangeEventHandler(ByVal sender As Object, ByVal e As WacheplanRowChangeEvent)
    
    Partial Public Class WacheplanDataTable
        Inherits Global.System.Data.TypedTableBase(Of WacheplanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnToern = MyBase.Columns("Toern")
            Me.columnPerson1 = MyBase.Columns("Person1")
            Me.columnDatum1 = MyBase.Columns("Datum1")
            Me.columnPerson2 = MyBase.Columns("Person2")
            Me.columnDatum2 = MyBase.Columns("Datum2")
            Me.columnSynchron = MyBase.Columns("Synchron")
            Me.columnMethode = MyBase.Columns("Methode")
            Me.columnVZName1 = MyBase.Columns("VZName1")
            Me.columnVZName2 = MyBase.Columns("VZName2")
            Me.columnVZName3 = MyBase.Columns("VZName3")
            Me.columnPerson3 = MyBase.Columns("Person3")
            Me.columnDatum3 = MyBase.Columns("Datum3")
            Me.columnReserve1 = MyBase.Columns("Reserve1")
            Me.columnReserve2 = MyBase.Columns("Reserve2")
            Me.columnReserve3 = MyBase.Columns("Reserve3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnToern = New Global.System.Data.DataColumn("Toern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToern)
            Me.columnPerson1 = New Global.System.Data.DataColumn("Person1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerson1)
            Me.columnDatum1 = New Global.System.Data.DataColumn("Datum1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum1)
            Me.columnPerson2 = New Global.System.Data.DataColumn("Person2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerson2)
            Me.columnDatum2 = New Global.System.Data.DataColumn("Datum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum2)
            Me.columnSynchron = New Global.System.Data.DataColumn("Synchron", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSynchron)
            Me.columnMethode = New Global.System.Data.DataColumn("Methode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethode)
            Me.columnVZName1 = New Global.System.Data.DataColumn("VZName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVZName1)
            Me.columnVZName2 = New Global.System.Data.DataColumn("VZName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVZName2)
            Me.columnVZName3 = New Global.System.Data.DataColumn("VZName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVZName3)
            Me.columnPerson3 = New Global.System.Data.DataColumn("Person3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerson3)
            Me.columnDatum3 = New Global.System.Data.DataColumn("Datum3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum3)
            Me.columnReserve1 = New Global.System.Data.DataColumn("Reserve1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve1)
            Me.columnReserve2 = New Global.System.Data.DataColumn("Reserve2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve2)
            Me.columnReserve3 = New Global.System.Data.DataColumn("Reserve3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnToern.MaxLength = 255
            Me.columnPerson1.MaxLength = 255
            Me.columnPerson2.MaxLength = 255
            Me.columnMethode.MaxLength = 255
            Me.columnVZName1.MaxLength = 255
            Me.columnVZName2.MaxLength = 255
            Me.columnVZName3.MaxLength = 255
            Me.columnPerson3.MaxLength = 255
            Me.columnReserve1.MaxLength = 255
            Me.columnReserve2.MaxLength = 255
            Me.columnReserve3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WacheplanRow(builder)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class WacheplanRow
        Inherits Global.System.Data.DataRow
        
        Private tableWacheplan As WacheplanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWacheplan = CType(Me.Table,WacheplanDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class WacheplanRowChangeEvent
        Inherits Global.System.EventArgs
    End Class
End Class
