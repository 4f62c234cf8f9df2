Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsLogbuch"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsLogbuch
    Inherits Global.System.Data.DataSet
    
    Private tableMaengel As MaengelDataTable
    
    Private tableSicherheitseinweisung As SicherheitseinweisungDataTable
    
    Private tableLogdaten As LogdatenDataTable
    
    Private tableZusammenfassung2 As Zusammenfassung2DataTable
    
    Private tableToerndaten As ToerndatenDataTable
    
    Private tableTemp As TempDataTable
    
    Private tableBootLog As BootLogDataTable
    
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BootLog() As BootLogDataTable
        Get
            Return Me.tableBootLog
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableMaengel = CType(MyBase.Tables("Maengel"),MaengelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaengel) Is Nothing) Then
                Me.tableMaengel.InitVars
            End If
        End If
        Me.tableSicherheitseinweisung = CType(MyBase.Tables("Sicherheitseinweisung"),SicherheitseinweisungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSicherheitseinweisung) Is Nothing) Then
                Me.tableSicherheitseinweisung.InitVars
            End If
        End If
        Me.tableLogdaten = CType(MyBase.Tables("Logdaten"),LogdatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogdaten) Is Nothing) Then
                Me.tableLogdaten.InitVars
            End If
        End If
        Me.tableZusammenfassung2 = CType(MyBase.Tables("Zusammenfassung2"),Zusammenfassung2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZusammenfassung2) Is Nothing) Then
                Me.tableZusammenfassung2.InitVars
            End If
        End If
        Me.tableToerndaten = CType(MyBase.Tables("Toerndaten"),ToerndatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableToerndaten) Is Nothing) Then
                Me.tableToerndaten.InitVars
            End If
        End If
        Me.tableTemp = CType(MyBase.Tables("Temp"),TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp) Is Nothing) Then
                Me.tableTemp.InitVars
            End If
        End If
        Me.tableBootLog = CType(MyBase.Tables("BootLog"),BootLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBootLog) Is Nothing) Then
                Me.tableBootLog.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsLogbuch"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLogbuch.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMaengel = New MaengelDataTable
        MyBase.Tables.Add(Me.tableMaengel)
        Me.tableSicherheitseinweisung = New SicherheitseinweisungDataTable
        MyBase.Tables.Add(Me.tableSicherheitseinweisung)
        Me.tableLogdaten = New LogdatenDataTable
        MyBase.Tables.Add(Me.tableLogdaten)
        Me.tableZusammenfassung2 = New Zusammenfassung2DataTable
        MyBase.Tables.Add(Me.tableZusammenfassung2)
        Me.tableToerndaten = New ToerndatenDataTable
        MyBase.Tables.Add(Me.tableToerndaten)
        Me.tableTemp = New TempDataTable
        MyBase.Tables.Add(Me.tableTemp)
        Me.tableBootLog = New BootLogDataTable
        MyBase.Tables.Add(Me.tableBootLog)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaengelRowChangeEventHandler(ByVal sender As Object, ByVal e As MaengelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SicherheitseinweisungRowChangeEventHandler(ByVal sender As Object, ByVal e As SicherheitseinweisungRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogdatenRowChangeEventHandler(ByVal sender As Object, ByVal e As LogdatenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Zusammenfassung2RowChangeEventHandler(ByVal sender As Object, ByVal e As Zusammenfassung2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ToerndatenRowChangeEventHandler(ByVal sender As Object, ByVal e As ToerndatenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TempRowChangeEventHandler(ByVal sender As Object, ByVal e As TempRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BootLogRowChangeEventHandler(ByVal sender As Object, ByVal e As BootLogRowChangeEvent)
    
End Class
