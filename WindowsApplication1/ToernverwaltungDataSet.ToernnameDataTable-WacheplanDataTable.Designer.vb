Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernnameDataTable
        Inherits Global.System.Data.TypedTableBase(Of ToernnameRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDatumVon = New Global.System.Data.DataColumn("DatumVon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVon)
            Me.columnDatumBis = New Global.System.Data.DataColumn("DatumBis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumBis)
            Me.columnAusgangsmarina = New Global.System.Data.DataColumn("Ausgangsmarina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAusgangsmarina)
            Me.columnEndeMarina = New Global.System.Data.DataColumn("EndeMarina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndeMarina)
            Me.columnToernbezeichnung = New Global.System.Data.DataColumn("Toernbezeichnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToernbezeichnung)
            Me.columnsmSegel = New Global.System.Data.DataColumn("smSegel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmSegel)
            Me.columnsmMotor = New Global.System.Data.DataColumn("smMotor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmMotor)
            Me.columnsmGesamt = New Global.System.Data.DataColumn("smGesamt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmGesamt)
            Me.columnNachtfahrten = New Global.System.Data.DataColumn("Nachtfahrten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfahrten)
            Me.columnNachtansteuerungen = New Global.System.Data.DataColumn("Nachtansteuerungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtansteuerungen)
            Me.columnBordtage = New Global.System.Data.DataColumn("Bordtage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordtage)
            Me.columnausserhalbFB2 = New Global.System.Data.DataColumn("ausserhalbFB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnausserhalbFB2)
            Me.columnausserhalbFB3 = New Global.System.Data.DataColumn("ausserhalbFB3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnausserhalbFB3)
            Me.columnTornbericht = New Global.System.Data.DataColumn("Tornbericht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTornbericht)
            Me.columnBootsname = New Global.System.Data.DataColumn("Bootsname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBootsname)
            Me.columnSkipper = New Global.System.Data.DataColumn("Skipper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipper)
            Me.columnletzterSegeltag = New Global.System.Data.DataColumn("letzterSegeltag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnletzterSegeltag)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnBordkassa = New Global.System.Data.DataColumn("Bordkassa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordkassa)
            Me.columnRoute = New Global.System.Data.DataColumn("Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoute)
            Me.columnLogbuch = New Global.System.Data.DataColumn("Logbuch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogbuch)
            Me.columnR1 = New Global.System.Data.DataColumn("R1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1)
            Me.columnR2 = New Global.System.Data.DataColumn("R2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR2)
            Me.columnR3 = New Global.System.Data.DataColumn("R3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR3)
            Me.columnIDToern = New Global.System.Data.DataColumn("IDToern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDToern)
            Me.columnNachtfahrtvon1 = New Global.System.Data.DataColumn("Nachtfahrtvon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfahrtvon1)
            Me.columnNachtfahrtbis1 = New Global.System.Data.DataColumn("Nachtfahrtbis1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfahrtbis1)
            Me.columnSm1 = New Global.System.Data.DataColumn("Sm1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSm1)
            Me.columnNachtfDatumvon1 = New Global.System.Data.DataColumn("NachtfDatumvon1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfDatumvon1)
            Me.columnNachtZeitvon1 = New Global.System.Data.DataColumn("NachtZeitvon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitvon1)
            Me.columnNachtfDatumbis1 = New Global.System.Data.DataColumn("NachtfDatumbis1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtfDatumbis1)
            Me.columnNachtZeitbis1 = New Global.System.Data.DataColumn("NachtZeitbis1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitbis1)
            Me.columnNachtFahrtvon2 = New Global.System.Data.DataColumn("NachtFahrtvon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtFahrtvon2)
            Me.columnNachtFahrtbis2 = New Global.System.Data.DataColumn("NachtFahrtbis2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtFahrtbis2)
            Me.columnSM2 = New Global.System.Data.DataColumn("SM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM2)
            Me.columnNachtDatumvon2 = New Global.System.Data.DataColumn("NachtDatumvon2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtDatumvon2)
            Me.columnNachtZeitvon2 = New Global.System.Data.DataColumn("NachtZeitvon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitvon2)
            Me.columnNachtDatumbis2 = New Global.System.Data.DataColumn("NachtDatumbis2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtDatumbis2)
            Me.columnNachtZeitbis2 = New Global.System.Data.DataColumn("NachtZeitbis2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtZeitbis2)
            Me.columnStd50Start = New Global.System.Data.DataColumn("Std50Start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50Start)
            Me.columnStd50Ziel = New Global.System.Data.DataColumn("Std50Ziel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50Ziel)
            Me.columnStd50SmGes = New Global.System.Data.DataColumn("Std50SmGes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50SmGes)
            Me.columnStd50smFB2 = New Global.System.Data.DataColumn("Std50smFB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50smFB2)
            Me.columnStd50DatumStart = New Global.System.Data.DataColumn("Std50DatumStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50DatumStart)
            Me.columnStd50ZeitStart = New Global.System.Data.DataColumn("Std50ZeitStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50ZeitStart)
            Me.columnStd50DatumZiel = New Global.System.Data.DataColumn("Std50DatumZiel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50DatumZiel)
            Me.columnStd50ZeitZiel = New Global.System.Data.DataColumn("Std50ZeitZiel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd50ZeitZiel)
            Me.columnGezHafen1 = New Global.System.Data.DataColumn("GezHafen1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezHafen1)
            Me.columnGezDatum1 = New Global.System.Data.DataColumn("GezDatum1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezDatum1)
            Me.columnGezZeit1 = New Global.System.Data.DataColumn("GezZeit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezZeit1)
            Me.columnGezHafen2 = New Global.System.Data.DataColumn("GezHafen2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezHafen2)
            Me.columnGezDatum2 = New Global.System.Data.DataColumn("GezDatum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezDatum2)
            Me.columnGezZeit2 = New Global.System.Data.DataColumn("GezZeit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGezZeit2)
            Me.columnFB4Start = New Global.System.Data.DataColumn("FB4Start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4Start)
            Me.columnFB4Ziel = New Global.System.Data.DataColumn("FB4Ziel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4Ziel)
            Me.columnFB4SmGes = New Global.System.Data.DataColumn("FB4SmGes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4SmGes)
            Me.columnFB4SmFb3 = New Global.System.Data.DataColumn("FB4SmFb3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4SmFb3)
            Me.columnFB4DatumStart = New Global.System.Data.DataColumn("FB4DatumStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4DatumStart)
            Me.columnFB4ZeitStart = New Global.System.Data.DataColumn("FB4ZeitStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4ZeitStart)
            Me.columnFB4DatumZiel = New Global.System.Data.DataColumn("FB4DatumZiel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4DatumZiel)
            Me.columnFB4ZeitZiel = New Global.System.Data.DataColumn("FB4ZeitZiel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB4ZeitZiel)
            Me.columnRevier = New Global.System.Data.DataColumn("Revier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevier)
            Me.columnVerbrauchproToern = New Global.System.Data.DataColumn("VerbrauchproToern", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerbrauchproToern)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnAusgangsmarina.MaxLength = 255
            Me.columnEndeMarina.MaxLength = 255
            Me.columnToernbezeichnung.MaxLength = 255
            Me.columnsmSegel.MaxLength = 255
            Me.columnsmMotor.MaxLength = 255
            Me.columnsmGesamt.MaxLength = 255
            Me.columnNachtfahrten.MaxLength = 255
            Me.columnNachtansteuerungen.MaxLength = 255
            Me.columnBordtage.MaxLength = 255
            Me.columnausserhalbFB2.MaxLength = 255
            Me.columnausserhalbFB3.MaxLength = 255
            Me.columnTornbericht.MaxLength = 255
            Me.columnBootsname.MaxLength = 255
            Me.columnSkipper.MaxLength = 255
            Me.columnBemerkung.MaxLength = 536870910
            Me.columnBordkassa.MaxLength = 255
            Me.columnRoute.MaxLength = 536870910
            Me.columnLogbuch.MaxLength = 255
            Me.columnR1.MaxLength = 255
            Me.columnR2.MaxLength = 255
            Me.columnR3.MaxLength = 255
            Me.columnIDToern.MaxLength = 255
            Me.columnNachtfahrtvon1.MaxLength = 255
            Me.columnNachtfahrtbis1.MaxLength = 255
            Me.columnSm1.MaxLength = 255
            Me.columnNachtZeitvon1.MaxLength = 255
            Me.columnNachtZeitbis1.MaxLength = 255
            Me.columnNachtFahrtvon2.MaxLength = 255
            Me.columnNachtFahrtbis2.MaxLength = 255
            Me.columnSM2.MaxLength = 255
            Me.columnNachtZeitvon2.MaxLength = 255
            Me.columnNachtZeitbis2.MaxLength = 255
            Me.columnStd50Start.MaxLength = 255
            Me.columnStd50Ziel.MaxLength = 255
            Me.columnStd50SmGes.MaxLength = 255
            Me.columnStd50smFB2.MaxLength = 255
            Me.columnStd50ZeitStart.MaxLength = 255
            Me.columnStd50ZeitZiel.MaxLength = 255
            Me.columnGezHafen1.MaxLength = 255
            Me.columnGezZeit1.MaxLength = 255
            Me.columnGezHafen2.MaxLength = 255
            Me.columnGezZeit2.MaxLength = 255
            Me.columnFB4Start.MaxLength = 255
            Me.columnFB4Ziel.MaxLength = 255
            Me.columnFB4SmGes.MaxLength = 255
            Me.columnFB4SmFb3.MaxLength = 255
            Me.columnFB4ZeitStart.MaxLength = 255
            Me.columnFB4ZeitZiel.MaxLength = 255
            Me.columnRevier.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewToernnameRow() As ToernnameRow
            Return CType(Me.NewRow,ToernnameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ToernnameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ToernnameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ToernnameRowChanged(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ToernnameRowChanging(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ToernnameRowDeleted(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ToernnameRowDeleting(Me, New ToernnameRowChangeEvent(CType(e.Row,ToernnameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveToernnameRow(ByVal row As ToernnameRow)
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
            attribute2.FixedValue = "ToernnameDataTable"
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
        
        Private Sub ToernnameDataTable_ToernnameRowChanging(ByVal sender As Object, ByVal e As ToernnameRowChangeEvent) Handles Me.ToernnameRowChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WacheplanDataTable
        Inherits Global.System.Data.TypedTableBase(Of WacheplanRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnToern As Global.System.Data.DataColumn
        
        Private columnPerson1 As Global.System.Data.DataColumn
        
        Private columnDatum1 As Global.System.Data.DataColumn
        
        Private columnPerson2 As Global.System.Data.DataColumn
        
        Private columnDatum2 As Global.System.Data.DataColumn
        
        Private columnSynchron As Global.System.Data.DataColumn
        
        Private columnMethode As Global.System.Data.DataColumn
        
        Private columnVZName1 As Global.System.Data.DataColumn
        
        Private columnVZName2 As Global.System.Data.DataColumn
        
        Private columnVZName3 As Global.System.Data.DataColumn
        
        Private columnPerson3 As Global.System.Data.DataColumn
        
        Private columnDatum3 As Global.System.Data.DataColumn
        
        Private columnReserve1 As Global.System.Data.DataColumn
        
        Private columnReserve2 As Global.System.Data.DataColumn
        
        Private columnReserve3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Wacheplan"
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
        Public ReadOnly Property Person1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerson1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Datum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Person2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerson2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Datum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SynchronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSynchron
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VZName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVZName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VZName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVZName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VZName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVZName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Person3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerson3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Datum3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum3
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WacheplanRow
            Get
                Return CType(Me.Rows(index),WacheplanRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WacheplanRowChanging As WacheplanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WacheplanRowChanged As WacheplanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WacheplanRowDeleting As WacheplanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WacheplanRowDeleted As WacheplanRowChangeEventHandler
        
    End Class
    
End Class
