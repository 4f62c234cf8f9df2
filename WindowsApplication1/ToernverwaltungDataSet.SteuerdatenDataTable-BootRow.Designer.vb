Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SteuerdatenDataTable
        Inherits Global.System.Data.TypedTableBase(Of SteuerdatenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBezeichnung = MyBase.Columns("Bezeichnung")
            Me.columnFeld1 = MyBase.Columns("Feld1")
            Me.columnFeld2 = MyBase.Columns("Feld2")
            Me.columnFeld3 = MyBase.Columns("Feld3")
            Me.columnFeld4 = MyBase.Columns("Feld4")
            Me.columnFeld5 = MyBase.Columns("Feld5")
            Me.columnFeld6 = MyBase.Columns("Feld6")
            Me.columnFeld7 = MyBase.Columns("Feld7")
            Me.columnFeld8 = MyBase.Columns("Feld8")
            Me.columnFeld9 = MyBase.Columns("Feld9")
            Me.columnFeld10 = MyBase.Columns("Feld10")
            Me.columnFeld11 = MyBase.Columns("Feld11")
            Me.columnFeld12 = MyBase.Columns("Feld12")
            Me.columnFeld13 = MyBase.Columns("Feld13")
            Me.columnFeld14 = MyBase.Columns("Feld14")
            Me.columnFeld15 = MyBase.Columns("Feld15")
            Me.columnFeld16 = MyBase.Columns("Feld16")
            Me.columnFeld17 = MyBase.Columns("Feld17")
            Me.columnFeld18 = MyBase.Columns("Feld18")
            Me.columnFeld19 = MyBase.Columns("Feld19")
            Me.columnFeld20 = MyBase.Columns("Feld20")
            Me.columnfeld21 = MyBase.Columns("feld21")
            Me.columnfeld22 = MyBase.Columns("feld22")
            Me.columnfeld23 = MyBase.Columns("feld23")
            Me.columnfeld24 = MyBase.Columns("feld24")
            Me.columnfeld25 = MyBase.Columns("feld25")
            Me.columnfeld26 = MyBase.Columns("feld26")
            Me.columnfeld27 = MyBase.Columns("feld27")
            Me.columnfeld28 = MyBase.Columns("feld28")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBezeichnung = New Global.System.Data.DataColumn("Bezeichnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBezeichnung)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnBezeichnung.MaxLength = 255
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
            Me.columnfeld22.MaxLength = 50
            Me.columnfeld23.MaxLength = 255
            Me.columnfeld24.MaxLength = 255
            Me.columnfeld25.MaxLength = 255
            Me.columnfeld26.MaxLength = 255
            Me.columnfeld27.MaxLength = 255
            Me.columnfeld28.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSteuerdatenRow() As SteuerdatenRow
            Return CType(Me.NewRow,SteuerdatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SteuerdatenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SteuerdatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SteuerdatenRowChangedEvent) Is Nothing) Then
                RaiseEvent SteuerdatenRowChanged(Me, New SteuerdatenRowChangeEvent(CType(e.Row,SteuerdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SteuerdatenRowChangingEvent) Is Nothing) Then
                RaiseEvent SteuerdatenRowChanging(Me, New SteuerdatenRowChangeEvent(CType(e.Row,SteuerdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SteuerdatenRowDeletedEvent) Is Nothing) Then
                RaiseEvent SteuerdatenRowDeleted(Me, New SteuerdatenRowChangeEvent(CType(e.Row,SteuerdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SteuerdatenRowDeletingEvent) Is Nothing) Then
                RaiseEvent SteuerdatenRowDeleting(Me, New SteuerdatenRowChangeEvent(CType(e.Row,SteuerdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSteuerdatenRow(ByVal row As SteuerdatenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ToernverwaltungDataSet = New ToernverwaltungDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SteuerdatenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class BootRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoot As BootDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoot = CType(Me.Table,BootDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBoot.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBoot.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bootname() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.BootnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bootname in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.BootnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marke() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MarkeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marke in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MarkeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Schiffstyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.SchiffstypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Schiffstyp in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.SchiffstypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kielart() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.KielartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kielart in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.KielartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Schiffsnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.SchiffsnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Schiffsnummer in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.SchiffsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Durchfahrtshoehe() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.DurchfahrtshoeheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Durchfahrtshoehe in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.DurchfahrtshoeheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Länge() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.LängeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Länge in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.LängeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Breite() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.BreiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Breite in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.BreiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Verdrängung() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.VerdrängungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Verdrängung in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.VerdrängungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tiefgang() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.TiefgangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tiefgang in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.TiefgangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Großsegel() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.GroßsegelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Großsegel in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.GroßsegelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vorsegel() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.VorsegelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vorsegel in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.VorsegelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wassertank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.WassertankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wassertank in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.WassertankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dieseltank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.DieseltankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dieseltank in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.DieseltankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Starterbatterie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.StarterbatterieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Starterbatterie in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.StarterbatterieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Servicebatterie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.ServicebatterieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Servicebatterie in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.ServicebatterieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kabinenanzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.KabinenanzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kabinenanzahl in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.KabinenanzahlColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
