Option Strict Off
Option Explicit On

Namespace AusbildungNeuDataSetTableAdapters
    
    '''<summary>
    '''KurseTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KurseTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.KurseTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''ListboxTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ListboxTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.ListboxTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''TeilnehmerTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TeilnehmerTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.TeilnehmerTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''TermineTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TermineTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.TermineTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''WerbemassnahmeTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class WerbemassnahmeTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.WerbemassnahmeTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''KursmaterialTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KursmaterialTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.KursmaterialTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''MaterialKursTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class MaterialKursTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.MaterialKursTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''VeranstalTeilnehmerTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class VeranstalTeilnehmerTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.VeranstalTeilnehmerTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''VeranstaltungenTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class VeranstaltungenTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.VeranstaltungenTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''KontakteTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KontakteTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.KontakteTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''StandortTableAdapter on AusbildungNeu.mdb: the same commands, another connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class StandortTableAdapter
        Inherits Global.WindowsApplication1.AusbildungDataSetTableAdapters.StandortTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.WindowsApplication1.My.MySettings.Default.AusbildungNeuConnectionString)
        End Sub
    End Class
End Namespace
