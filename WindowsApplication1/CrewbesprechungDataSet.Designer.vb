Option Strict Off
Option Explicit On

Partial Public Class CrewbesprechungDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AblaufDataTable
        Inherits Global.System.Data.TypedTableBase(Of AblaufRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnToernname As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnThema As Global.System.Data.DataColumn
        
        Private columnBordkassa As Global.System.Data.DataColumn
        
        Private columnPantryManager As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnAnwesender1 As Global.System.Data.DataColumn
        
        Private columnAnwesender2 As Global.System.Data.DataColumn
        
        Private columnAnwesender3 As Global.System.Data.DataColumn
        
        Private columnAnwesender4 As Global.System.Data.DataColumn
        
        Private columnAnwesender5 As Global.System.Data.DataColumn
        
        Private columnAnwesender6 As Global.System.Data.DataColumn
        
        Private columnAnwesender7 As Global.System.Data.DataColumn
        
        Private columnAnwesender8 As Global.System.Data.DataColumn
        
        Private columnort As Global.System.Data.DataColumn
        
        Private columnR1 As Global.System.Data.DataColumn
        
        Private columnR2 As Global.System.Data.DataColumn
        
        Private columnR3 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AblaufRowDeleted As AblaufRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAblaufRow(ByVal row As AblaufRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAblaufRow( _
                    ByVal Toernname As String,  _
                    ByVal Datum As Date,  _
                    ByVal Thema As String,  _
                    ByVal Bordkassa As String,  _
                    ByVal PantryManager As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal Anwesender1 As String,  _
                    ByVal Anwesender2 As String,  _
                    ByVal Anwesender3 As String,  _
                    ByVal Anwesender4 As String,  _
                    ByVal Anwesender5 As String,  _
                    ByVal Anwesender6 As String,  _
                    ByVal Anwesender7 As String,  _
                    ByVal Anwesender8 As String,  _
                    ByVal ort As String,  _
                    ByVal R1 As String,  _
                    ByVal R2 As String,  _
                    ByVal R3 As String) As AblaufRow
            Dim rowAblaufRow As AblaufRow = CType(Me.NewRow,AblaufRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Toernname, Datum, Thema, Bordkassa, PantryManager, Bemerkung, Anwesender1, Anwesender2, Anwesender3, Anwesender4, Anwesender5, Anwesender6, Anwesender7, Anwesender8, ort, R1, R2, R3}
            rowAblaufRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAblaufRow)
            Return rowAblaufRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As AblaufRow
            Return CType(Me.Rows.Find(New Object() {ID}),AblaufRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AblaufDataTable = CType(MyBase.Clone,AblaufDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AblaufDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnToernname = MyBase.Columns("Toernname")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnThema = MyBase.Columns("Thema")
            Me.columnBordkassa = MyBase.Columns("Bordkassa")
            Me.columnPantryManager = MyBase.Columns("PantryManager")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnAnwesender1 = MyBase.Columns("Anwesender1")
            Me.columnAnwesender2 = MyBase.Columns("Anwesender2")
            Me.columnAnwesender3 = MyBase.Columns("Anwesender3")
            Me.columnAnwesender4 = MyBase.Columns("Anwesender4")
            Me.columnAnwesender5 = MyBase.Columns("Anwesender5")
            Me.columnAnwesender6 = MyBase.Columns("Anwesender6")
            Me.columnAnwesender7 = MyBase.Columns("Anwesender7")
            Me.columnAnwesender8 = MyBase.Columns("Anwesender8")
            Me.columnort = MyBase.Columns("ort")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnToernname = New Global.System.Data.DataColumn("Toernname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToernname)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnThema = New Global.System.Data.DataColumn("Thema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThema)
            Me.columnBordkassa = New Global.System.Data.DataColumn("Bordkassa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordkassa)
            Me.columnPantryManager = New Global.System.Data.DataColumn("PantryManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPantryManager)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnAnwesender1 = New Global.System.Data.DataColumn("Anwesender1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender1)
            Me.columnAnwesender2 = New Global.System.Data.DataColumn("Anwesender2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender2)
            Me.columnAnwesender3 = New Global.System.Data.DataColumn("Anwesender3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender3)
            Me.columnAnwesender4 = New Global.System.Data.DataColumn("Anwesender4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender4)
            Me.columnAnwesender5 = New Global.System.Data.DataColumn("Anwesender5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender5)
            Me.columnAnwesender6 = New Global.System.Data.DataColumn("Anwesender6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender6)
            Me.columnAnwesender7 = New Global.System.Data.DataColumn("Anwesender7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender7)
            Me.columnAnwesender8 = New Global.System.Data.DataColumn("Anwesender8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnwesender8)
            Me.columnort = New Global.System.Data.DataColumn("ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnort)
            Me.columnR1 = New Global.System.Data.DataColumn("R1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1)
            Me.columnR2 = New Global.System.Data.DataColumn("R2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR2)
            Me.columnR3 = New Global.System.Data.DataColumn("R3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnToernname.MaxLength = 255
            Me.columnThema.MaxLength = 255
            Me.columnBordkassa.MaxLength = 255
            Me.columnPantryManager.MaxLength = 255
            Me.columnBemerkung.MaxLength = 536870910
            Me.columnAnwesender1.MaxLength = 255
            Me.columnAnwesender2.MaxLength = 255
            Me.columnAnwesender3.MaxLength = 255
            Me.columnAnwesender4.MaxLength = 255
            Me.columnAnwesender5.MaxLength = 255
            Me.columnAnwesender6.MaxLength = 255
            Me.columnAnwesender7.MaxLength = 255
            Me.columnAnwesender8.MaxLength = 255
            Me.columnort.MaxLength = 255
            Me.columnR1.MaxLength = 255
            Me.columnR2.MaxLength = 255
            Me.columnR3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAblaufRow() As AblaufRow
            Return CType(Me.NewRow,AblaufRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AblaufRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AblaufRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AblaufRowChangedEvent) Is Nothing) Then
                RaiseEvent AblaufRowChanged(Me, New AblaufRowChangeEvent(CType(e.Row,AblaufRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AblaufRowChangingEvent) Is Nothing) Then
                RaiseEvent AblaufRowChanging(Me, New AblaufRowChangeEvent(CType(e.Row,AblaufRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AblaufRowDeletedEvent) Is Nothing) Then
                RaiseEvent AblaufRowDeleted(Me, New AblaufRowChangeEvent(CType(e.Row,AblaufRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AblaufRowDeletingEvent) Is Nothing) Then
                RaiseEvent AblaufRowDeleting(Me, New AblaufRowChangeEvent(CType(e.Row,AblaufRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAblaufRow(ByVal row As AblaufRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CrewbesprechungDataSet = New CrewbesprechungDataSet()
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
            attribute2.FixedValue = "AblaufDataTable"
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
    Partial Public Class AnRueckReiseDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnRueckReiseRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnToernname As Global.System.Data.DataColumn
        
        Private columnCW_Name As Global.System.Data.DataColumn
        
        Private columnCW_Ankunftort As Global.System.Data.DataColumn
        
        Private columnCW_Rueckreise As Global.System.Data.DataColumn
        
        Private columnCW_Ankunftzeit As Global.System.Data.DataColumn
        
        Private columnCW_Bemerkung As Global.System.Data.DataColumn
        
        Private columnCW_Kenntnisse As Global.System.Data.DataColumn
        
        Private columnCW_AbresieZeit As Global.System.Data.DataColumn
        
        Private columnCW_Telefon As Global.System.Data.DataColumn
        
        Private columnR1 As Global.System.Data.DataColumn
        
        Private columnR2 As Global.System.Data.DataColumn
        
        Private columnR3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AnRueckReise"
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
        Public ReadOnly Property ToernnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToernname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_AnkunftortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_Ankunftort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_RueckreiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_Rueckreise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_AnkunftzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_Ankunftzeit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_Bemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_KenntnisseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_Kenntnisse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_AbresieZeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_AbresieZeit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CW_TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW_Telefon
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnRueckReiseRow
            Get
                Return CType(Me.Rows(index),AnRueckReiseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnRueckReiseRowChanging As AnRueckReiseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnRueckReiseRowChanged As AnRueckReiseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnRueckReiseRowDeleting As AnRueckReiseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnRueckReiseRowDeleted As AnRueckReiseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnRueckReiseRow(ByVal row As AnRueckReiseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnRueckReiseRow( _
                    ByVal Toernname As String,  _
                    ByVal CW_Name As String,  _
                    ByVal CW_Ankunftort As String,  _
                    ByVal CW_Rueckreise As String,  _
                    ByVal CW_Ankunftzeit As String,  _
                    ByVal CW_Bemerkung As String,  _
                    ByVal CW_Kenntnisse As String,  _
                    ByVal CW_AbresieZeit As String,  _
                    ByVal CW_Telefon As String,  _
                    ByVal R1 As String,  _
                    ByVal R2 As String,  _
                    ByVal R3 As String) As AnRueckReiseRow
            Dim rowAnRueckReiseRow As AnRueckReiseRow = CType(Me.NewRow,AnRueckReiseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Toernname, CW_Name, CW_Ankunftort, CW_Rueckreise, CW_Ankunftzeit, CW_Bemerkung, CW_Kenntnisse, CW_AbresieZeit, CW_Telefon, R1, R2, R3}
            rowAnRueckReiseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnRueckReiseRow)
            Return rowAnRueckReiseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As AnRueckReiseRow
            Return CType(Me.Rows.Find(New Object() {ID}),AnRueckReiseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnRueckReiseDataTable = CType(MyBase.Clone,AnRueckReiseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnRueckReiseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnToernname = MyBase.Columns("Toernname")
            Me.columnCW_Name = MyBase.Columns("CW_Name")
            Me.columnCW_Ankunftort = MyBase.Columns("CW_Ankunftort")
            Me.columnCW_Rueckreise = MyBase.Columns("CW_Rueckreise")
            Me.columnCW_Ankunftzeit = MyBase.Columns("CW_Ankunftzeit")
            Me.columnCW_Bemerkung = MyBase.Columns("CW_Bemerkung")
            Me.columnCW_Kenntnisse = MyBase.Columns("CW_Kenntnisse")
            Me.columnCW_AbresieZeit = MyBase.Columns("CW_AbresieZeit")
            Me.columnCW_Telefon = MyBase.Columns("CW_Telefon")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
        End Sub
        
    End Class
    
End Class
