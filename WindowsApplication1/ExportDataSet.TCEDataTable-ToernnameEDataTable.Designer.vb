Option Strict Off
Option Explicit On

Partial Public Class ExportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TCERow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TCERowChanged As TCERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TCERowDeleting As TCERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TCERowDeleted As TCERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTCERow(ByVal row As TCERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTCERow( _
                    ByVal Toern As String,  _
                    ByVal VZname As String,  _
                    ByVal smNachweis As Boolean,  _
                    ByVal Wachfuehrer As Boolean,  _
                    ByVal Navigator As Boolean,  _
                    ByVal Rudergaenger As Boolean,  _
                    ByVal _ID_Toern As String,  _
                    ByVal R1 As String,  _
                    ByVal R2 As String,  _
                    ByVal R3 As String,  _
                    ByVal NachtaHafen1 As String,  _
                    ByVal NachtaDatum1 As Date,  _
                    ByVal NachtaZeit1 As String,  _
                    ByVal NachtaHafen2 As String,  _
                    ByVal NachtaDatum2 As Date,  _
                    ByVal NachtaZeit2 As String,  _
                    ByVal NachtaHafen3 As String,  _
                    ByVal NachtaDatum3 As Date,  _
                    ByVal NachtaZeit3 As String) As TCERow
            Dim rowTCERow As TCERow = CType(Me.NewRow,TCERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Toern, VZname, smNachweis, Wachfuehrer, Navigator, Rudergaenger, _ID_Toern, R1, R2, R3, NachtaHafen1, NachtaDatum1, NachtaZeit1, NachtaHafen2, NachtaDatum2, NachtaZeit2, NachtaHafen3, NachtaDatum3, NachtaZeit3}
            rowTCERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCERow)
            Return rowTCERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TCERow
            Return CType(Me.Rows.Find(New Object() {ID}),TCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TCEDataTable = CType(MyBase.Clone,TCEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TCEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnToern = MyBase.Columns("Toern")
            Me.columnVZname = MyBase.Columns("VZname")
            Me.columnsmNachweis = MyBase.Columns("smNachweis")
            Me.columnWachfuehrer = MyBase.Columns("Wachfuehrer")
            Me.columnNavigator = MyBase.Columns("Navigator")
            Me.columnRudergaenger = MyBase.Columns("Rudergaenger")
            Me._columnID_Toern = MyBase.Columns("ID-Toern")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
            Me.columnNachtaHafen1 = MyBase.Columns("NachtaHafen1")
            Me.columnNachtaDatum1 = MyBase.Columns("NachtaDatum1")
            Me.columnNachtaZeit1 = MyBase.Columns("NachtaZeit1")
            Me.columnNachtaHafen2 = MyBase.Columns("NachtaHafen2")
            Me.columnNachtaDatum2 = MyBase.Columns("NachtaDatum2")
            Me.columnNachtaZeit2 = MyBase.Columns("NachtaZeit2")
            Me.columnNachtaHafen3 = MyBase.Columns("NachtaHafen3")
            Me.columnNachtaDatum3 = MyBase.Columns("NachtaDatum3")
            Me.columnNachtaZeit3 = MyBase.Columns("NachtaZeit3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnToern = New Global.System.Data.DataColumn("Toern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToern)
            Me.columnVZname = New Global.System.Data.DataColumn("VZname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVZname)
            Me.columnsmNachweis = New Global.System.Data.DataColumn("smNachweis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmNachweis)
            Me.columnWachfuehrer = New Global.System.Data.DataColumn("Wachfuehrer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWachfuehrer)
            Me.columnNavigator = New Global.System.Data.DataColumn("Navigator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavigator)
            Me.columnRudergaenger = New Global.System.Data.DataColumn("Rudergaenger", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRudergaenger)
            Me._columnID_Toern = New Global.System.Data.DataColumn("ID-Toern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Toern.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Toern")
            Me._columnID_Toern.ExtendedProperties.Add("Generator_UserColumnName", "ID-Toern")
            MyBase.Columns.Add(Me._columnID_Toern)
            Me.columnR1 = New Global.System.Data.DataColumn("R1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1)
            Me.columnR2 = New Global.System.Data.DataColumn("R2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR2)
            Me.columnR3 = New Global.System.Data.DataColumn("R3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR3)
            Me.columnNachtaHafen1 = New Global.System.Data.DataColumn("NachtaHafen1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaHafen1)
            Me.columnNachtaDatum1 = New Global.System.Data.DataColumn("NachtaDatum1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaDatum1)
            Me.columnNachtaZeit1 = New Global.System.Data.DataColumn("NachtaZeit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaZeit1)
            Me.columnNachtaHafen2 = New Global.System.Data.DataColumn("NachtaHafen2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaHafen2)
            Me.columnNachtaDatum2 = New Global.System.Data.DataColumn("NachtaDatum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaDatum2)
            Me.columnNachtaZeit2 = New Global.System.Data.DataColumn("NachtaZeit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaZeit2)
            Me.columnNachtaHafen3 = New Global.System.Data.DataColumn("NachtaHafen3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaHafen3)
            Me.columnNachtaDatum3 = New Global.System.Data.DataColumn("NachtaDatum3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaDatum3)
            Me.columnNachtaZeit3 = New Global.System.Data.DataColumn("NachtaZeit3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtaZeit3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnToern.MaxLength = 255
            Me.columnVZname.MaxLength = 255
            Me._columnID_Toern.MaxLength = 255
            Me.columnR1.MaxLength = 255
            Me.columnR2.MaxLength = 255
            Me.columnR3.MaxLength = 255
            Me.columnNachtaHafen1.MaxLength = 255
            Me.columnNachtaZeit1.MaxLength = 255
            Me.columnNachtaHafen2.MaxLength = 255
            Me.columnNachtaZeit2.MaxLength = 255
            Me.columnNachtaHafen3.MaxLength = 255
            Me.columnNachtaZeit3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTCERow() As TCERow
            Return CType(Me.NewRow,TCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TCERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TCERowChangedEvent) Is Nothing) Then
                RaiseEvent TCERowChanged(Me, New TCERowChangeEvent(CType(e.Row,TCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TCERowChangingEvent) Is Nothing) Then
                RaiseEvent TCERowChanging(Me, New TCERowChangeEvent(CType(e.Row,TCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TCERowDeletedEvent) Is Nothing) Then
                RaiseEvent TCERowDeleted(Me, New TCERowChangeEvent(CType(e.Row,TCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TCERowDeletingEvent) Is Nothing) Then
                RaiseEvent TCERowDeleting(Me, New TCERowChangeEvent(CType(e.Row,TCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTCERow(ByVal row As TCERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ExportDataSet = New ExportDataSet()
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
            attribute2.FixedValue = "TCEDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ToernnameEDataTable
        Inherits Global.System.Data.TypedTableBase(Of ToernnameERow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDatumVon As Global.System.Data.DataColumn
        
        Private columnDatumBis As Global.System.Data.DataColumn
        
        Private columnAusgangsmarina As Global.System.Data.DataColumn
        
        Private columnEndeMarina As Global.System.Data.DataColumn
        
        Private columnToernbezeichnung As Global.System.Data.DataColumn
        
        Private columnsmSegel As Global.System.Data.DataColumn
        
        Private columnsmMotor As Global.System.Data.DataColumn
        
        Private columnsmGesamt As Global.System.Data.DataColumn
        
        Private columnNachtfahrten As Global.System.Data.DataColumn
        
        Private columnNachtansteuerungen As Global.System.Data.DataColumn
        
        Private columnBordtage As Global.System.Data.DataColumn
        
        Private columnausserhalbFB2 As Global.System.Data.DataColumn
        
        Private columnausserhalbFB3 As Global.System.Data.DataColumn
        
        Private columnBootsname As Global.System.Data.DataColumn
        
        Private columnSkipper As Global.System.Data.DataColumn
        
        Private columnletzterSegeltag As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnBordkassa As Global.System.Data.DataColumn
        
        Private columnRoute As Global.System.Data.DataColumn
        
        Private columnTornbericht As Global.System.Data.DataColumn
        
        Private columnLogbuch As Global.System.Data.DataColumn
        
        Private columnR1 As Global.System.Data.DataColumn
        
        Private columnR2 As Global.System.Data.DataColumn
        
        Private columnR3 As Global.System.Data.DataColumn
        
        Private columnNachtfahrtvon1 As Global.System.Data.DataColumn
        
        Private columnNachtfahrtbis1 As Global.System.Data.DataColumn
        
        Private columnNachtfDatumbis1 As Global.System.Data.DataColumn
        
        Private columnNachtfZeitbis1 As Global.System.Data.DataColumn
        
        Private columnNachtfahrtvon2 As Global.System.Data.DataColumn
        
        Private columnNachtfahrtbis2 As Global.System.Data.DataColumn
        
        Private columnsm1 As Global.System.Data.DataColumn
        
        Private columnsm2 As Global.System.Data.DataColumn
        
        Private columnNachtfDatumvon1 As Global.System.Data.DataColumn
        
        Private columnNachtfZeitvon1 As Global.System.Data.DataColumn
        
        Private columnNachtfDatumvon2 As Global.System.Data.DataColumn
        
        Private columnNachtfZeitvon2 As Global.System.Data.DataColumn
        
        Private columnNachtfDatumbis2 As Global.System.Data.DataColumn
        
        Private columnNachtfZeitbis2 As Global.System.Data.DataColumn
        
        Private columnStd50Ziel As Global.System.Data.DataColumn
        
        Private columnStd50Start As Global.System.Data.DataColumn
        
        Private columnStd50DatumStart As Global.System.Data.DataColumn
        
        Private columnStd50ZeitStart As Global.System.Data.DataColumn
        
        Private columnStd50DatumZiel As Global.System.Data.DataColumn
        
        Private columnStd50ZeitZiel As Global.System.Data.DataColumn
        
        Private columnStd50smGes As Global.System.Data.DataColumn
        
        Private columnStd50smFB2 As Global.System.Data.DataColumn
        
        Private columnGezDatum1 As Global.System.Data.DataColumn
        
        Private columnGezZeit1 As Global.System.Data.DataColumn
        
        Private columnGezHafen1 As Global.System.Data.DataColumn
        
        Private columnGezHafen2 As Global.System.Data.DataColumn
        
        Private columnGezDatum2 As Global.System.Data.DataColumn
        
        Private columnGezZeit2 As Global.System.Data.DataColumn
        
        Private columnFB4Start As Global.System.Data.DataColumn
        
        Private columnFB4Ziel As Global.System.Data.DataColumn
        
        Private columnFB4SmGes As Global.System.Data.DataColumn
        
        Private columnFB4SmFB3 As Global.System.Data.DataColumn
        
        Private columnFB4DatumStart As Global.System.Data.DataColumn
        
        Private columnFB4ZeitStart As Global.System.Data.DataColumn
        
        Private columnFB4DatumZiel As Global.System.Data.DataColumn
        
        Private columnFB4ZeitZiel As Global.System.Data.DataColumn
        
        Private columnRevier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ToernnameE"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumVonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumVon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumBisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumBis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AusgangsmarinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAusgangsmarina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndeMarinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndeMarina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToernbezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToernbezeichnung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smSegelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmSegel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smMotorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmMotor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smGesamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmGesamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtfahrtenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtfahrten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachtansteuerungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtansteuerungen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BordtageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBordtage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ausserhalbFB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnausserhalbFB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ausserhalbFB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnausserhalbFB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BootsnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBootsname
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
        Public ReadOnly Property letzterSegeltagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletzterSegeltag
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
        Public ReadOnly Property BordkassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBordkassa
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
        Public ReadOnly Property TornberichtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTornbericht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogbuchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogbuch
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
        
    End Class
    
End Class
