Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CrewAdressenRowChangeEventHandler(ByVal sender As Object, ByVal e As CrewAdressenRowChangeEvent)
    
    Partial Public Class CrewAdressenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GebOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.GebOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GebOrt in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.GebOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funk() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.FunkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Funk in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.FunkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Segelschein() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.SegelscheinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Segelschein in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.SegelscheinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nationalitaet() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.nationalitaetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nationalitaet in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.nationalitaetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reihenfolge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.ReihenfolgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reihenfolge in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.ReihenfolgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegelscheinDatum() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.SegelscheinDatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SegelscheinDatum in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.SegelscheinDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegelscheinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.SegelscheinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SegelscheinVerband in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.SegelscheinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Status in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Clubmitglied() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.ClubmitgliedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Clubmitglied in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.ClubmitgliedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.FB1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB1 in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.FB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.FB2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB2 in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.FB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.FB3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB3 in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.FB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.FB4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4 in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.FB4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _A_Schein() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen._A_ScheinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte A-Schein in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen._A_ScheinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motorboot() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.MotorbootColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Motorboot in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.MotorbootColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sterbedatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCrewAdressen.SterbedatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sterbedatum in Tabelle CrewAdressen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewAdressen.SterbedatumColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CrewAdressenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CrewAdressenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CrewAdressenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CrewAdressenRow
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
