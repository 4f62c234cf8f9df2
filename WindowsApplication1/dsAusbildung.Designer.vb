Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsAusbildung"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsAusbildung
    Inherits Global.System.Data.DataSet
    
    Private tableKurse As KurseDataTable
    
    Private tableListbox As ListboxDataTable
    
    Private tableTeilnehmer As TeilnehmerDataTable
    
    Private tableTermine As TermineDataTable
    
    Private tableWerbemassnahme As WerbemassnahmeDataTable
    
    Private tableKursmaterial As KursmaterialDataTable
    
    Private tableMaterialKurs As MaterialKursDataTable
    
    Private tableVeranstalTeilnehmer As VeranstalTeilnehmerDataTable
    
    Private tableVeranstaltungen As VeranstaltungenDataTable
    
    Private tableKontakte As KontakteDataTable
    
    Private tableStandort As StandortDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Kurse")) Is Nothing) Then
                MyBase.Tables.Add(New KurseDataTable(ds.Tables("Kurse")))
            End If
            If (Not (ds.Tables("Listbox")) Is Nothing) Then
                MyBase.Tables.Add(New ListboxDataTable(ds.Tables("Listbox")))
            End If
            If (Not (ds.Tables("Teilnehmer")) Is Nothing) Then
                MyBase.Tables.Add(New TeilnehmerDataTable(ds.Tables("Teilnehmer")))
            End If
            If (Not (ds.Tables("Termine")) Is Nothing) Then
                MyBase.Tables.Add(New TermineDataTable(ds.Tables("Termine")))
            End If
            If (Not (ds.Tables("Werbemassnahme")) Is Nothing) Then
                MyBase.Tables.Add(New WerbemassnahmeDataTable(ds.Tables("Werbemassnahme")))
            End If
            If (Not (ds.Tables("Kursmaterial")) Is Nothing) Then
                MyBase.Tables.Add(New KursmaterialDataTable(ds.Tables("Kursmaterial")))
            End If
            If (Not (ds.Tables("MaterialKurs")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialKursDataTable(ds.Tables("MaterialKurs")))
            End If
            If (Not (ds.Tables("VeranstalTeilnehmer")) Is Nothing) Then
                MyBase.Tables.Add(New VeranstalTeilnehmerDataTable(ds.Tables("VeranstalTeilnehmer")))
            End If
            If (Not (ds.Tables("Veranstaltungen")) Is Nothing) Then
                MyBase.Tables.Add(New VeranstaltungenDataTable(ds.Tables("Veranstaltungen")))
            End If
            If (Not (ds.Tables("Kontakte")) Is Nothing) Then
                MyBase.Tables.Add(New KontakteDataTable(ds.Tables("Kontakte")))
            End If
            If (Not (ds.Tables("Standort")) Is Nothing) Then
                MyBase.Tables.Add(New StandortDataTable(ds.Tables("Standort")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kurse() As KurseDataTable
        Get
            Return Me.tableKurse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Listbox() As ListboxDataTable
        Get
            Return Me.tableListbox
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Teilnehmer() As TeilnehmerDataTable
        Get
            Return Me.tableTeilnehmer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Termine() As TermineDataTable
        Get
            Return Me.tableTermine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Werbemassnahme() As WerbemassnahmeDataTable
        Get
            Return Me.tableWerbemassnahme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kursmaterial() As KursmaterialDataTable
        Get
            Return Me.tableKursmaterial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MaterialKurs() As MaterialKursDataTable
        Get
            Return Me.tableMaterialKurs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VeranstalTeilnehmer() As VeranstalTeilnehmerDataTable
        Get
            Return Me.tableVeranstalTeilnehmer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Veranstaltungen() As VeranstaltungenDataTable
        Get
            Return Me.tableVeranstaltungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kontakte() As KontakteDataTable
        Get
            Return Me.tableKontakte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Standort() As StandortDataTable
        Get
            Return Me.tableStandort
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAusbildung = CType(MyBase.Clone,dsAusbildung)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Kurse")) Is Nothing) Then
                MyBase.Tables.Add(New KurseDataTable(ds.Tables("Kurse")))
            End If
            If (Not (ds.Tables("Listbox")) Is Nothing) Then
                MyBase.Tables.Add(New ListboxDataTable(ds.Tables("Listbox")))
            End If
            If (Not (ds.Tables("Teilnehmer")) Is Nothing) Then
                MyBase.Tables.Add(New TeilnehmerDataTable(ds.Tables("Teilnehmer")))
            End If
            If (Not (ds.Tables("Termine")) Is Nothing) Then
                MyBase.Tables.Add(New TermineDataTable(ds.Tables("Termine")))
            End If
            If (Not (ds.Tables("Werbemassnahme")) Is Nothing) Then
                MyBase.Tables.Add(New WerbemassnahmeDataTable(ds.Tables("Werbemassnahme")))
            End If
            If (Not (ds.Tables("Kursmaterial")) Is Nothing) Then
                MyBase.Tables.Add(New KursmaterialDataTable(ds.Tables("Kursmaterial")))
            End If
            If (Not (ds.Tables("MaterialKurs")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialKursDataTable(ds.Tables("MaterialKurs")))
            End If
            If (Not (ds.Tables("VeranstalTeilnehmer")) Is Nothing) Then
                MyBase.Tables.Add(New VeranstalTeilnehmerDataTable(ds.Tables("VeranstalTeilnehmer")))
            End If
            If (Not (ds.Tables("Veranstaltungen")) Is Nothing) Then
                MyBase.Tables.Add(New VeranstaltungenDataTable(ds.Tables("Veranstaltungen")))
            End If
            If (Not (ds.Tables("Kontakte")) Is Nothing) Then
                MyBase.Tables.Add(New KontakteDataTable(ds.Tables("Kontakte")))
            End If
            If (Not (ds.Tables("Standort")) Is Nothing) Then
                MyBase.Tables.Add(New StandortDataTable(ds.Tables("Standort")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKurse = CType(MyBase.Tables("Kurse"),KurseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKurse) Is Nothing) Then
                Me.tableKurse.InitVars
            End If
        End If
        Me.tableListbox = CType(MyBase.Tables("Listbox"),ListboxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListbox) Is Nothing) Then
                Me.tableListbox.InitVars
            End If
        End If
        Me.tableTeilnehmer = CType(MyBase.Tables("Teilnehmer"),TeilnehmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTeilnehmer) Is Nothing) Then
                Me.tableTeilnehmer.InitVars
            End If
        End If
        Me.tableTermine = CType(MyBase.Tables("Termine"),TermineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTermine) Is Nothing) Then
                Me.tableTermine.InitVars
            End If
        End If
        Me.tableWerbemassnahme = CType(MyBase.Tables("Werbemassnahme"),WerbemassnahmeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWerbemassnahme) Is Nothing) Then
                Me.tableWerbemassnahme.InitVars
            End If
        End If
        Me.tableKursmaterial = CType(MyBase.Tables("Kursmaterial"),KursmaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKursmaterial) Is Nothing) Then
                Me.tableKursmaterial.InitVars
            End If
        End If
        Me.tableMaterialKurs = CType(MyBase.Tables("MaterialKurs"),MaterialKursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterialKurs) Is Nothing) Then
                Me.tableMaterialKurs.InitVars
            End If
        End If
        Me.tableVeranstalTeilnehmer = CType(MyBase.Tables("VeranstalTeilnehmer"),VeranstalTeilnehmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVeranstalTeilnehmer) Is Nothing) Then
                Me.tableVeranstalTeilnehmer.InitVars
            End If
        End If
        Me.tableVeranstaltungen = CType(MyBase.Tables("Veranstaltungen"),VeranstaltungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVeranstaltungen) Is Nothing) Then
                Me.tableVeranstaltungen.InitVars
            End If
        End If
        Me.tableKontakte = CType(MyBase.Tables("Kontakte"),KontakteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKontakte) Is Nothing) Then
                Me.tableKontakte.InitVars
            End If
        End If
        Me.tableStandort = CType(MyBase.Tables("Standort"),StandortDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStandort) Is Nothing) Then
                Me.tableStandort.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAusbildung"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAusbildung.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKurse = New KurseDataTable()
        MyBase.Tables.Add(Me.tableKurse)
        Me.tableListbox = New ListboxDataTable()
        MyBase.Tables.Add(Me.tableListbox)
        Me.tableTeilnehmer = New TeilnehmerDataTable()
        MyBase.Tables.Add(Me.tableTeilnehmer)
        Me.tableTermine = New TermineDataTable()
        MyBase.Tables.Add(Me.tableTermine)
        Me.tableWerbemassnahme = New WerbemassnahmeDataTable()
        MyBase.Tables.Add(Me.tableWerbemassnahme)
        Me.tableKursmaterial = New KursmaterialDataTable()
        MyBase.Tables.Add(Me.tableKursmaterial)
        Me.tableMaterialKurs = New MaterialKursDataTable()
        MyBase.Tables.Add(Me.tableMaterialKurs)
        Me.tableVeranstalTeilnehmer = New VeranstalTeilnehmerDataTable()
        MyBase.Tables.Add(Me.tableVeranstalTeilnehmer)
        Me.tableVeranstaltungen = New VeranstaltungenDataTable()
        MyBase.Tables.Add(Me.tableVeranstaltungen)
        Me.tableKontakte = New KontakteDataTable()
        MyBase.Tables.Add(Me.tableKontakte)
        Me.tableStandort = New StandortDataTable()
        MyBase.Tables.Add(Me.tableStandort)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKurse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListbox() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTeilnehmer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTermine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWerbemassnahme() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKursmaterial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaterialKurs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVeranstalTeilnehmer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVeranstaltungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKontakte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStandort() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsAusbildung = New dsAusbildung()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KurseDataTable
        Inherits Global.System.Data.TypedTableBase(Of KurseRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnKursbezeichnung As Global.System.Data.DataColumn
        
        Private columnFahrtbereich As Global.System.Data.DataColumn
        
        Private columnPreis1 As Global.System.Data.DataColumn
        
        Private columnPreis2 As Global.System.Data.DataColumn
        
        Private columnPreis3 As Global.System.Data.DataColumn
        
        Private columnKursbeginn As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnVortragende As Global.System.Data.DataColumn
        
        Private columnReserve As Global.System.Data.DataColumn
        
        Private columnKursdauer As Global.System.Data.DataColumn
        
        Private columnKursort As Global.System.Data.DataColumn
        
        Private columnKostenKursort As Global.System.Data.DataColumn
        
        Private columnKursart As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kurse"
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
        Public ReadOnly Property KursbezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKursbezeichnung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FahrtbereichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFahrtbereich
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KurseRowChanging As KurseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KurseRowChanged As KurseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KurseRowDeleting As KurseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KurseRowDeleted As KurseRowChangeEventHandler
        
    End Class
    
End Class
