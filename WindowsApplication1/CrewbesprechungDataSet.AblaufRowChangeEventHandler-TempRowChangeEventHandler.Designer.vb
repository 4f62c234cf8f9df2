Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CrewbesprechungDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CrewbesprechungDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAblauf As AblaufDataTable
    
    Private tableAnRueckReise As AnRueckReiseDataTable
    
    Private tableCrewDetails As CrewDetailsDataTable
    
    Private tableEinkaufsliste As EinkaufslisteDataTable
    
    Private tableErsteTag As ErsteTagDataTable
    
    Private tableTemp As TempDataTable
    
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
    Public ReadOnly Property AnRueckReise() As AnRueckReiseDataTable
        Get
            Return Me.tableAnRueckReise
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
        Me.tableAblauf = CType(MyBase.Tables("Ablauf"),AblaufDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAblauf) Is Nothing) Then
                Me.tableAblauf.InitVars
            End If
        End If
        Me.tableAnRueckReise = CType(MyBase.Tables("AnRueckReise"),AnRueckReiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnRueckReise) Is Nothing) Then
                Me.tableAnRueckReise.InitVars
            End If
        End If
        Me.tableCrewDetails = CType(MyBase.Tables("CrewDetails"),CrewDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCrewDetails) Is Nothing) Then
                Me.tableCrewDetails.InitVars
            End If
        End If
        Me.tableEinkaufsliste = CType(MyBase.Tables("Einkaufsliste"),EinkaufslisteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEinkaufsliste) Is Nothing) Then
                Me.tableEinkaufsliste.InitVars
            End If
        End If
        Me.tableErsteTag = CType(MyBase.Tables("ErsteTag"),ErsteTagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableErsteTag) Is Nothing) Then
                Me.tableErsteTag.InitVars
            End If
        End If
        Me.tableTemp = CType(MyBase.Tables("Temp"),TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp) Is Nothing) Then
                Me.tableTemp.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CrewbesprechungDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CrewbesprechungDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAblauf = New AblaufDataTable
        MyBase.Tables.Add(Me.tableAblauf)
        Me.tableAnRueckReise = New AnRueckReiseDataTable
        MyBase.Tables.Add(Me.tableAnRueckReise)
        Me.tableCrewDetails = New CrewDetailsDataTable
        MyBase.Tables.Add(Me.tableCrewDetails)
        Me.tableEinkaufsliste = New EinkaufslisteDataTable
        MyBase.Tables.Add(Me.tableEinkaufsliste)
        Me.tableErsteTag = New ErsteTagDataTable
        MyBase.Tables.Add(Me.tableErsteTag)
        Me.tableTemp = New TempDataTable
        MyBase.Tables.Add(Me.tableTemp)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AblaufRowChangeEventHandler(ByVal sender As Object, ByVal e As AblaufRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AnRueckReiseRowChangeEventHandler(ByVal sender As Object, ByVal e As AnRueckReiseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CrewDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As CrewDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EinkaufslisteRowChangeEventHandler(ByVal sender As Object, ByVal e As EinkaufslisteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TempRowChangeEventHandler(ByVal sender As Object, ByVal e As TempRowChangeEvent)
    
End Class
