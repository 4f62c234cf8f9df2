Option Strict Off
Option Explicit On

Partial Public Class CrewbesprechungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFeld0 = New Global.System.Data.DataColumn("Feld0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld0)
            Me.columnFeld1 = New Global.System.Data.DataColumn("Feld1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld1)
            Me.columnFeld2 = New Global.System.Data.DataColumn("Feld2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld2)
            Me.columnFeld3 = New Global.System.Data.DataColumn("Feld3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld3)
            Me.columnFeld4 = New Global.System.Data.DataColumn("Feld4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld4)
            Me.columnFeld5 = New Global.System.Data.DataColumn("Feld5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld5)
            Me.columnFeld6 = New Global.System.Data.DataColumn("Feld6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld6)
            Me.columnFeld7 = New Global.System.Data.DataColumn("Feld7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld7)
            Me.columnFeld8 = New Global.System.Data.DataColumn("Feld8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld8)
            Me.columnFeld9 = New Global.System.Data.DataColumn("Feld9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld9)
            Me.columnFeld10 = New Global.System.Data.DataColumn("Feld10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld10)
            Me.columnFeld11 = New Global.System.Data.DataColumn("Feld11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld11)
            Me.columnFeld12 = New Global.System.Data.DataColumn("Feld12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld12)
            Me.columnFeld13 = New Global.System.Data.DataColumn("Feld13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld13)
            Me.columnFeld14 = New Global.System.Data.DataColumn("Feld14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld14)
            Me.columnFeld15 = New Global.System.Data.DataColumn("Feld15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld15)
            Me.columnFeld16 = New Global.System.Data.DataColumn("Feld16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld16)
            Me.columnFeld17 = New Global.System.Data.DataColumn("Feld17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld17)
            Me.columnFeld18 = New Global.System.Data.DataColumn("Feld18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld18)
            Me.columnFeld19 = New Global.System.Data.DataColumn("Feld19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld19)
            Me.columnFeld20 = New Global.System.Data.DataColumn("Feld20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld20)
            Me.columnfeld21 = New Global.System.Data.DataColumn("feld21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld21)
            Me.columnfeld22 = New Global.System.Data.DataColumn("feld22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld22)
            Me.columnfeld23 = New Global.System.Data.DataColumn("feld23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld23)
            Me.columnfeld24 = New Global.System.Data.DataColumn("feld24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld24)
            Me.columnfeld25 = New Global.System.Data.DataColumn("feld25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld25)
            Me.columnfeld26 = New Global.System.Data.DataColumn("feld26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld26)
            Me.columnfeld27 = New Global.System.Data.DataColumn("feld27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld27)
            Me.columnfeld28 = New Global.System.Data.DataColumn("feld28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld28)
            Me.columnFeld29 = New Global.System.Data.DataColumn("Feld29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld29)
            Me.columnFeld30 = New Global.System.Data.DataColumn("Feld30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld30)
            Me.columnFeld31 = New Global.System.Data.DataColumn("Feld31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld31)
            Me.columnFeld32 = New Global.System.Data.DataColumn("Feld32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld32)
            Me.columnFeld33 = New Global.System.Data.DataColumn("Feld33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld33)
            Me.columnFeld34 = New Global.System.Data.DataColumn("Feld34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld34)
            Me.columnFeld35 = New Global.System.Data.DataColumn("Feld35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld35)
            Me.columnFeld36 = New Global.System.Data.DataColumn("Feld36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld36)
            Me.columnFeld37 = New Global.System.Data.DataColumn("Feld37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld37)
            Me.columnFeld38 = New Global.System.Data.DataColumn("Feld38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld38)
            Me.columnFeld39 = New Global.System.Data.DataColumn("Feld39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld39)
            Me.columnFeld40 = New Global.System.Data.DataColumn("Feld40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld40)
            Me.columnFeld41 = New Global.System.Data.DataColumn("Feld41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld41)
            Me.columnFeld42 = New Global.System.Data.DataColumn("Feld42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld42)
            Me.columnFeld43 = New Global.System.Data.DataColumn("Feld43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld43)
            Me.columnFeld44 = New Global.System.Data.DataColumn("Feld44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld44)
            Me.columnFeld45 = New Global.System.Data.DataColumn("Feld45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld45)
            Me.columnFeld46 = New Global.System.Data.DataColumn("Feld46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld46)
            Me.columnFeld47 = New Global.System.Data.DataColumn("Feld47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld47)
            Me.columnFeld48 = New Global.System.Data.DataColumn("Feld48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld48)
            Me.columnFeld49 = New Global.System.Data.DataColumn("Feld49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld49)
            Me.columnFeld50 = New Global.System.Data.DataColumn("Feld50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld50)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnFeld0.MaxLength = 255
            Me.columnFeld1.MaxLength = 255
            Me.columnFeld2.MaxLength = 255
            Me.columnFeld3.MaxLength = 255
            Me.columnFeld4.MaxLength = 255
            Me.columnFeld5.MaxLength = 255
            Me.columnFeld6.MaxLength = 255
            Me.columnFeld7.MaxLength = 255
            Me.columnFeld8.MaxLength = 255
            Me.columnFeld9.MaxLength = 255
            Me.columnFeld10.MaxLength = 255
            Me.columnFeld11.MaxLength = 255
            Me.columnFeld12.MaxLength = 255
            Me.columnFeld13.MaxLength = 255
            Me.columnFeld14.MaxLength = 255
            Me.columnFeld15.MaxLength = 255
            Me.columnFeld16.MaxLength = 255
            Me.columnFeld17.MaxLength = 255
            Me.columnFeld18.MaxLength = 255
            Me.columnFeld19.MaxLength = 255
            Me.columnFeld20.MaxLength = 255
            Me.columnfeld21.MaxLength = 255
            Me.columnfeld22.MaxLength = 536870910
            Me.columnfeld23.MaxLength = 255
            Me.columnfeld24.MaxLength = 255
            Me.columnfeld25.MaxLength = 255
            Me.columnfeld26.MaxLength = 255
            Me.columnfeld27.MaxLength = 255
            Me.columnfeld28.MaxLength = 255
            Me.columnFeld29.MaxLength = 255
            Me.columnFeld30.MaxLength = 255
            Me.columnFeld31.MaxLength = 255
            Me.columnFeld32.MaxLength = 255
            Me.columnFeld33.MaxLength = 255
            Me.columnFeld34.MaxLength = 255
            Me.columnFeld35.MaxLength = 255
            Me.columnFeld36.MaxLength = 255
            Me.columnFeld37.MaxLength = 255
            Me.columnFeld38.MaxLength = 255
            Me.columnFeld39.MaxLength = 255
            Me.columnFeld40.MaxLength = 255
            Me.columnFeld41.MaxLength = 255
            Me.columnFeld42.MaxLength = 255
            Me.columnFeld43.MaxLength = 255
            Me.columnFeld44.MaxLength = 255
            Me.columnFeld45.MaxLength = 255
            Me.columnFeld46.MaxLength = 255
            Me.columnFeld47.MaxLength = 255
            Me.columnFeld48.MaxLength = 255
            Me.columnFeld49.MaxLength = 255
            Me.columnFeld50.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTempRow() As TempRow
            Return CType(Me.NewRow,TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TempRowChangedEvent) Is Nothing) Then
                RaiseEvent TempRowChanged(Me, New TempRowChangeEvent(CType(e.Row,TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TempRowChangingEvent) Is Nothing) Then
                RaiseEvent TempRowChanging(Me, New TempRowChangeEvent(CType(e.Row,TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TempRowDeletedEvent) Is Nothing) Then
                RaiseEvent TempRowDeleted(Me, New TempRowChangeEvent(CType(e.Row,TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TempRowDeletingEvent) Is Nothing) Then
                RaiseEvent TempRowDeleting(Me, New TempRowChangeEvent(CType(e.Row,TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTempRow(ByVal row As TempRow)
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
            attribute2.FixedValue = "TempDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AblaufRow
        Inherits Global.System.Data.DataRow
        
        Private tableAblauf As AblaufDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAblauf = CType(Me.Table,AblaufDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAblauf.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAblauf.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toernname() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.ToernnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toernname in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.ToernnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Thema() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.ThemaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Thema in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.ThemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bordkassa() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.BordkassaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bordkassa in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.BordkassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PantryManager() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.PantryManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PantryManager in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.PantryManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender1 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender2 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender3 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender4 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender5 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender6 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender7 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anwesender8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.Anwesender8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anwesender8 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.Anwesender8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
