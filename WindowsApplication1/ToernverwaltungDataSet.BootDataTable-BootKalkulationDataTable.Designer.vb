Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BootDataTable
        Inherits Global.System.Data.TypedTableBase(Of BootRow)
        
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
            Me.columnHeizung = MyBase.Columns("Heizung")
            Me.columnKlimaanlage = MyBase.Columns("Klimaanlage")
            Me.columnMMSI = MyBase.Columns("MMSI")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
            Me.columnMotoryacht = MyBase.Columns("Motoryacht")
            Me.columnSegelyacht = MyBase.Columns("Segelyacht")
            Me.columnVerbrauchLiterproSm = MyBase.Columns("VerbrauchLiterproSm")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBootname = New Global.System.Data.DataColumn("Bootname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBootname)
            Me.columnMarke = New Global.System.Data.DataColumn("Marke", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarke)
            Me.columnSchiffstyp = New Global.System.Data.DataColumn("Schiffstyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchiffstyp)
            Me.columnKielart = New Global.System.Data.DataColumn("Kielart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKielart)
            Me.columnSchiffsnummer = New Global.System.Data.DataColumn("Schiffsnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchiffsnummer)
            Me.columnDurchfahrtshoehe = New Global.System.Data.DataColumn("Durchfahrtshoehe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurchfahrtshoehe)
            Me.columnLänge = New Global.System.Data.DataColumn("Länge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLänge)
            Me.columnBreite = New Global.System.Data.DataColumn("Breite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreite)
            Me.columnVerdrängung = New Global.System.Data.DataColumn("Verdrängung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerdrängung)
            Me.columnTiefgang = New Global.System.Data.DataColumn("Tiefgang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiefgang)
            Me.columnGroßsegel = New Global.System.Data.DataColumn("Großsegel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroßsegel)
            Me.columnVorsegel = New Global.System.Data.DataColumn("Vorsegel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorsegel)
            Me.columnWassertank = New Global.System.Data.DataColumn("Wassertank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWassertank)
            Me.columnDieseltank = New Global.System.Data.DataColumn("Dieseltank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDieseltank)
            Me.columnStarterbatterie = New Global.System.Data.DataColumn("Starterbatterie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStarterbatterie)
            Me.columnServicebatterie = New Global.System.Data.DataColumn("Servicebatterie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicebatterie)
            Me.columnKabinenanzahl = New Global.System.Data.DataColumn("Kabinenanzahl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKabinenanzahl)
            Me.columnKojenanzahl = New Global.System.Data.DataColumn("Kojenanzahl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojenanzahl)
            Me.columnNassraeumeanzahl = New Global.System.Data.DataColumn("Nassraeumeanzahl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNassraeumeanzahl)
            Me.columnMotor = New Global.System.Data.DataColumn("Motor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotor)
            Me.columnKaution = New Global.System.Data.DataColumn("Kaution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaution)
            Me.columnBild = New Global.System.Data.DataColumn("Bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBild)
            Me.columnCharterfirma = New Global.System.Data.DataColumn("Charterfirma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharterfirma)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columntest = New Global.System.Data.DataColumn("test", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntest)
            Me.columnGrosssegelart = New Global.System.Data.DataColumn("Grosssegelart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrosssegelart)
            Me.columnBaujahr = New Global.System.Data.DataColumn("Baujahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaujahr)
            Me.columnMarinaort = New Global.System.Data.DataColumn("Marinaort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarinaort)
            Me.columnMarina = New Global.System.Data.DataColumn("Marina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarina)
            Me.columnAnsprechsperson = New Global.System.Data.DataColumn("Ansprechsperson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnsprechsperson)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnRadar = New Global.System.Data.DataColumn("Radar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadar)
            Me.columnBugstrahlruder = New Global.System.Data.DataColumn("Bugstrahlruder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBugstrahlruder)
            Me.columnClubnachlas = New Global.System.Data.DataColumn("Clubnachlas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubnachlas)
            Me.columnHeizung = New Global.System.Data.DataColumn("Heizung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeizung)
            Me.columnKlimaanlage = New Global.System.Data.DataColumn("Klimaanlage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKlimaanlage)
            Me.columnMMSI = New Global.System.Data.DataColumn("MMSI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMSI)
            Me.columnR1 = New Global.System.Data.DataColumn("R1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1)
            Me.columnR2 = New Global.System.Data.DataColumn("R2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR2)
            Me.columnR3 = New Global.System.Data.DataColumn("R3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR3)
            Me.columnMotoryacht = New Global.System.Data.DataColumn("Motoryacht", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoryacht)
            Me.columnSegelyacht = New Global.System.Data.DataColumn("Segelyacht", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegelyacht)
            Me.columnVerbrauchLiterproSm = New Global.System.Data.DataColumn("VerbrauchLiterproSm", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerbrauchLiterproSm)
            Me.columnReinigung = New Global.System.Data.DataColumn("Reinigung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinigung)
            Me.columnBettzeug = New Global.System.Data.DataColumn("Bettzeug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBettzeug)
            Me.columnAussenborder = New Global.System.Data.DataColumn("Aussenborder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAussenborder)
            Me.columnGas = New Global.System.Data.DataColumn("Gas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGas)
            Me.columnSpinaker = New Global.System.Data.DataColumn("Spinaker", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpinaker)
            Me.columnPermit = New Global.System.Data.DataColumn("Permit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermit)
            Me.columnMarinakosten = New Global.System.Data.DataColumn("Marinakosten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarinakosten)
            Me.columnSonstigeKosten = New Global.System.Data.DataColumn("SonstigeKosten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstigeKosten)
            Me.columnInverter = New Global.System.Data.DataColumn("Inverter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInverter)
            Me.columnWiFi = New Global.System.Data.DataColumn("WiFi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWiFi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnBootname.MaxLength = 255
            Me.columnMarke.MaxLength = 255
            Me.columnSchiffstyp.MaxLength = 255
            Me.columnKielart.MaxLength = 255
            Me.columnSchiffsnummer.MaxLength = 255
            Me.columnDurchfahrtshoehe.MaxLength = 255
            Me.columnLänge.MaxLength = 255
            Me.columnBreite.MaxLength = 255
            Me.columnVerdrängung.MaxLength = 255
            Me.columnTiefgang.MaxLength = 255
            Me.columnGroßsegel.MaxLength = 255
            Me.columnVorsegel.MaxLength = 255
            Me.columnBild.MaxLength = 536870910
            Me.columnCharterfirma.MaxLength = 255
            Me.columnBemerkung.MaxLength = 536870910
            Me.columntest.MaxLength = 255
            Me.columnGrosssegelart.MaxLength = 255
            Me.columnMarinaort.MaxLength = 255
            Me.columnMarina.MaxLength = 255
            Me.columnAnsprechsperson.MaxLength = 255
            Me.columnMobile.MaxLength = 255
            Me.columnMMSI.MaxLength = 255
            Me.columnR1.MaxLength = 255
            Me.columnR2.MaxLength = 255
            Me.columnR3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBootRow() As BootRow
            Return CType(Me.NewRow,BootRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BootRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BootRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BootRowChangedEvent) Is Nothing) Then
                RaiseEvent BootRowChanged(Me, New BootRowChangeEvent(CType(e.Row,BootRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BootRowChangingEvent) Is Nothing) Then
                RaiseEvent BootRowChanging(Me, New BootRowChangeEvent(CType(e.Row,BootRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BootRowDeletedEvent) Is Nothing) Then
                RaiseEvent BootRowDeleted(Me, New BootRowChangeEvent(CType(e.Row,BootRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BootRowDeletingEvent) Is Nothing) Then
                RaiseEvent BootRowDeleting(Me, New BootRowChangeEvent(CType(e.Row,BootRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBootRow(ByVal row As BootRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ToernverwaltungDataSet = New ToernverwaltungDataSet()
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
            attribute2.FixedValue = "BootDataTable"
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
    Partial Public Class BootKalkulationDataTable
        Inherits Global.System.Data.TypedTableBase(Of BootKalkulationRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnToern As Global.System.Data.DataColumn
        
        Private columnBoot As Global.System.Data.DataColumn
        
        Private columnVZName As Global.System.Data.DataColumn
        
        Private columnKosten As Global.System.Data.DataColumn
        
        Private columnBezahlt As Global.System.Data.DataColumn
        
        Private columnClubmitglied As Global.System.Data.DataColumn
        
        Private columnAnteil As Global.System.Data.DataColumn
        
        Private columnDatumAnzahlung As Global.System.Data.DataColumn
        
        Private columnDatumRest As Global.System.Data.DataColumn
        
        Private columnR1 As Global.System.Data.DataColumn
        
        Private columnR2 As Global.System.Data.DataColumn
        
        Private columnR3 As Global.System.Data.DataColumn
        
        Private columnIDToern As Global.System.Data.DataColumn
        
        Private columnFixpreis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BootKalkulation"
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
        Public ReadOnly Property ToernColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToern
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
        Public ReadOnly Property VZNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVZName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KostenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKosten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BezahltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBezahlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubmitgliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubmitglied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnteilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnteil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumAnzahlungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumAnzahlung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumRestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumRest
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
        Public ReadOnly Property IDToernColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDToern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FixpreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixpreis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BootKalkulationRow
            Get
                Return CType(Me.Rows(index),BootKalkulationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BootKalkulationRowChanging As BootKalkulationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BootKalkulationRowChanged As BootKalkulationRowChangeEventHandler
        
    End Class
    
End Class
