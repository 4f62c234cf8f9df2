Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ToernverwaltungNeu_beDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ToernverwaltungNeu_beDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAgentur As AgenturDataTable
    
    Private tableBoot As BootDataTable
    
    Private tableBootKalkulation As BootKalkulationDataTable
    
    Private tableBordkassa As BordkassaDataTable
    
    Private tableCharter As CharterDataTable
    
    Private tableCrewAdressen As CrewAdressenDataTable
    
    Private tableListdaten As ListdatenDataTable
    
    Private tablePostleitzahlen As PostleitzahlenDataTable
    
    Private tableSteuerdaten As SteuerdatenDataTable
    
    Private tableTC As TCDataTable
    
    Private tableTemp As TempDataTable
    
    Private tableToernKalkulation As ToernKalkulationDataTable
    
    Private tableToernname As ToernnameDataTable
    
    Private tableWacheplan As WacheplanDataTable
    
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
            If (Not (ds.Tables("Agentur")) Is Nothing) Then
                MyBase.Tables.Add(New AgenturDataTable(ds.Tables("Agentur")))
            End If
            If (Not (ds.Tables("Boot")) Is Nothing) Then
                MyBase.Tables.Add(New BootDataTable(ds.Tables("Boot")))
            End If
            If (Not (ds.Tables("BootKalkulation")) Is Nothing) Then
                MyBase.Tables.Add(New BootKalkulationDataTable(ds.Tables("BootKalkulation")))
            End If
            If (Not (ds.Tables("Bordkassa")) Is Nothing) Then
                MyBase.Tables.Add(New BordkassaDataTable(ds.Tables("Bordkassa")))
            End If
            If (Not (ds.Tables("Charter")) Is Nothing) Then
                MyBase.Tables.Add(New CharterDataTable(ds.Tables("Charter")))
            End If
            If (Not (ds.Tables("CrewAdressen")) Is Nothing) Then
                MyBase.Tables.Add(New CrewAdressenDataTable(ds.Tables("CrewAdressen")))
            End If
            If (Not (ds.Tables("Listdaten")) Is Nothing) Then
                MyBase.Tables.Add(New ListdatenDataTable(ds.Tables("Listdaten")))
            End If
            If (Not (ds.Tables("Postleitzahlen")) Is Nothing) Then
                MyBase.Tables.Add(New PostleitzahlenDataTable(ds.Tables("Postleitzahlen")))
            End If
            If (Not (ds.Tables("Steuerdaten")) Is Nothing) Then
                MyBase.Tables.Add(New SteuerdatenDataTable(ds.Tables("Steuerdaten")))
            End If
            If (Not (ds.Tables("TC")) Is Nothing) Then
                MyBase.Tables.Add(New TCDataTable(ds.Tables("TC")))
            End If
            If (Not (ds.Tables("Temp")) Is Nothing) Then
                MyBase.Tables.Add(New TempDataTable(ds.Tables("Temp")))
            End If
            If (Not (ds.Tables("ToernKalkulation")) Is Nothing) Then
                MyBase.Tables.Add(New ToernKalkulationDataTable(ds.Tables("ToernKalkulation")))
            End If
            If (Not (ds.Tables("Toernname")) Is Nothing) Then
                MyBase.Tables.Add(New ToernnameDataTable(ds.Tables("Toernname")))
            End If
            If (Not (ds.Tables("Wacheplan")) Is Nothing) Then
                MyBase.Tables.Add(New WacheplanDataTable(ds.Tables("Wacheplan")))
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
    Public ReadOnly Property Agentur() As AgenturDataTable
        Get
            Return Me.tableAgentur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Boot() As BootDataTable
        Get
            Return Me.tableBoot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BootKalkulation() As BootKalkulationDataTable
        Get
            Return Me.tableBootKalkulation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bordkassa() As BordkassaDataTable
        Get
            Return Me.tableBordkassa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Charter() As CharterDataTable
        Get
            Return Me.tableCharter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CrewAdressen() As CrewAdressenDataTable
        Get
            Return Me.tableCrewAdressen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Listdaten() As ListdatenDataTable
        Get
            Return Me.tableListdaten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Postleitzahlen() As PostleitzahlenDataTable
        Get
            Return Me.tablePostleitzahlen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Steuerdaten() As SteuerdatenDataTable
        Get
            Return Me.tableSteuerdaten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TC() As TCDataTable
        Get
            Return Me.tableTC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp() As TempDataTable
        Get
            Return Me.tableTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ToernKalkulation() As ToernKalkulationDataTable
        Get
            Return Me.tableToernKalkulation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Toernname() As ToernnameDataTable
        Get
            Return Me.tableToernname
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Wacheplan() As WacheplanDataTable
        Get
            Return Me.tableWacheplan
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
        Dim cln As ToernverwaltungNeu_beDataSet = CType(MyBase.Clone,ToernverwaltungNeu_beDataSet)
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
            If (Not (ds.Tables("Agentur")) Is Nothing) Then
                MyBase.Tables.Add(New AgenturDataTable(ds.Tables("Agentur")))
            End If
            If (Not (ds.Tables("Boot")) Is Nothing) Then
                MyBase.Tables.Add(New BootDataTable(ds.Tables("Boot")))
            End If
            If (Not (ds.Tables("BootKalkulation")) Is Nothing) Then
                MyBase.Tables.Add(New BootKalkulationDataTable(ds.Tables("BootKalkulation")))
            End If
            If (Not (ds.Tables("Bordkassa")) Is Nothing) Then
                MyBase.Tables.Add(New BordkassaDataTable(ds.Tables("Bordkassa")))
            End If
            If (Not (ds.Tables("Charter")) Is Nothing) Then
                MyBase.Tables.Add(New CharterDataTable(ds.Tables("Charter")))
            End If
            If (Not (ds.Tables("CrewAdressen")) Is Nothing) Then
                MyBase.Tables.Add(New CrewAdressenDataTable(ds.Tables("CrewAdressen")))
            End If
            If (Not (ds.Tables("Listdaten")) Is Nothing) Then
                MyBase.Tables.Add(New ListdatenDataTable(ds.Tables("Listdaten")))
            End If
            If (Not (ds.Tables("Postleitzahlen")) Is Nothing) Then
                MyBase.Tables.Add(New PostleitzahlenDataTable(ds.Tables("Postleitzahlen")))
            End If
            If (Not (ds.Tables("Steuerdaten")) Is Nothing) Then
                MyBase.Tables.Add(New SteuerdatenDataTable(ds.Tables("Steuerdaten")))
            End If
            If (Not (ds.Tables("TC")) Is Nothing) Then
                MyBase.Tables.Add(New TCDataTable(ds.Tables("TC")))
            End If
            If (Not (ds.Tables("Temp")) Is Nothing) Then
                MyBase.Tables.Add(New TempDataTable(ds.Tables("Temp")))
            End If
            If (Not (ds.Tables("ToernKalkulation")) Is Nothing) Then
                MyBase.Tables.Add(New ToernKalkulationDataTable(ds.Tables("ToernKalkulation")))
            End If
            If (Not (ds.Tables("Toernname")) Is Nothing) Then
                MyBase.Tables.Add(New ToernnameDataTable(ds.Tables("Toernname")))
            End If
            If (Not (ds.Tables("Wacheplan")) Is Nothing) Then
                MyBase.Tables.Add(New WacheplanDataTable(ds.Tables("Wacheplan")))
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
        Me.tableAgentur = CType(MyBase.Tables("Agentur"),AgenturDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentur) Is Nothing) Then
                Me.tableAgentur.InitVars
            End If
        End If
        Me.tableBoot = CType(MyBase.Tables("Boot"),BootDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoot) Is Nothing) Then
                Me.tableBoot.InitVars
            End If
        End If
        Me.tableBootKalkulation = CType(MyBase.Tables("BootKalkulation"),BootKalkulationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBootKalkulation) Is Nothing) Then
                Me.tableBootKalkulation.InitVars
            End If
        End If
        Me.tableBordkassa = CType(MyBase.Tables("Bordkassa"),BordkassaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBordkassa) Is Nothing) Then
                Me.tableBordkassa.InitVars
            End If
        End If
        Me.tableCharter = CType(MyBase.Tables("Charter"),CharterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCharter) Is Nothing) Then
                Me.tableCharter.InitVars
            End If
        End If
        Me.tableCrewAdressen = CType(MyBase.Tables("CrewAdressen"),CrewAdressenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCrewAdressen) Is Nothing) Then
                Me.tableCrewAdressen.InitVars
            End If
        End If
        Me.tableListdaten = CType(MyBase.Tables("Listdaten"),ListdatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListdaten) Is Nothing) Then
                Me.tableListdaten.InitVars
            End If
        End If
        Me.tablePostleitzahlen = CType(MyBase.Tables("Postleitzahlen"),PostleitzahlenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostleitzahlen) Is Nothing) Then
                Me.tablePostleitzahlen.InitVars
            End If
        End If
        Me.tableSteuerdaten = CType(MyBase.Tables("Steuerdaten"),SteuerdatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSteuerdaten) Is Nothing) Then
                Me.tableSteuerdaten.InitVars
            End If
        End If
        Me.tableTC = CType(MyBase.Tables("TC"),TCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTC) Is Nothing) Then
                Me.tableTC.InitVars
            End If
        End If
        Me.tableTemp = CType(MyBase.Tables("Temp"),TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp) Is Nothing) Then
                Me.tableTemp.InitVars
            End If
        End If
        Me.tableToernKalkulation = CType(MyBase.Tables("ToernKalkulation"),ToernKalkulationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableToernKalkulation) Is Nothing) Then
                Me.tableToernKalkulation.InitVars
            End If
        End If
        Me.tableToernname = CType(MyBase.Tables("Toernname"),ToernnameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableToernname) Is Nothing) Then
                Me.tableToernname.InitVars
            End If
        End If
        Me.tableWacheplan = CType(MyBase.Tables("Wacheplan"),WacheplanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWacheplan) Is Nothing) Then
                Me.tableWacheplan.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ToernverwaltungNeu_beDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ToernverwaltungNeu_beDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAgentur = New AgenturDataTable()
        MyBase.Tables.Add(Me.tableAgentur)
        Me.tableBoot = New BootDataTable()
        MyBase.Tables.Add(Me.tableBoot)
        Me.tableBootKalkulation = New BootKalkulationDataTable()
        MyBase.Tables.Add(Me.tableBootKalkulation)
        Me.tableBordkassa = New BordkassaDataTable()
        MyBase.Tables.Add(Me.tableBordkassa)
        Me.tableCharter = New CharterDataTable()
        MyBase.Tables.Add(Me.tableCharter)
        Me.tableCrewAdressen = New CrewAdressenDataTable()
        MyBase.Tables.Add(Me.tableCrewAdressen)
        Me.tableListdaten = New ListdatenDataTable()
        MyBase.Tables.Add(Me.tableListdaten)
        Me.tablePostleitzahlen = New PostleitzahlenDataTable()
        MyBase.Tables.Add(Me.tablePostleitzahlen)
        Me.tableSteuerdaten = New SteuerdatenDataTable()
        MyBase.Tables.Add(Me.tableSteuerdaten)
        Me.tableTC = New TCDataTable()
        MyBase.Tables.Add(Me.tableTC)
        Me.tableTemp = New TempDataTable()
        MyBase.Tables.Add(Me.tableTemp)
        Me.tableToernKalkulation = New ToernKalkulationDataTable()
        MyBase.Tables.Add(Me.tableToernKalkulation)
        Me.tableToernname = New ToernnameDataTable()
        MyBase.Tables.Add(Me.tableToernname)
        Me.tableWacheplan = New WacheplanDataTable()
        MyBase.Tables.Add(Me.tableWacheplan)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAgentur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBoot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBootKalkulation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBordkassa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCharter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCrewAdressen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListdaten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePostleitzahlen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSteuerdaten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeToernKalkulation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeToernname() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWacheplan() As Boolean
        Return false
    End Function
    
End Class
