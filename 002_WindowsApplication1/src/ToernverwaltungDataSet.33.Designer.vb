Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ToernnameRowChangeEventHandler(ByVal sender As Object, ByVal e As ToernnameRowChangeEvent)
    
    Partial Public Class ToernnameRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4Ziel() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4ZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4Ziel in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4ZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4SmGes() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4SmGesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4SmGes in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4SmGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4SmFb3() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4SmFb3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4SmFb3 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4SmFb3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4DatumStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4DatumStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4DatumStart in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4DatumStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4ZeitStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4ZeitStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4ZeitStart in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4ZeitStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4DatumZiel() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4DatumZielColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4DatumZiel in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4DatumZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4ZeitZiel() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4ZeitZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4ZeitZiel in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4ZeitZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Revier() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.RevierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Revier in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.RevierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VerbrauchproToern() As Single
            Get
                Try 
                    Return CType(Me(Me.tableToernname.VerbrauchproToernColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VerbrauchproToern in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.VerbrauchproToernColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ToernnameRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ToernnameRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ToernnameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ToernnameRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
