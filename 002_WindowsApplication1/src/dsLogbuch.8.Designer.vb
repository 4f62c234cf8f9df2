Option Strict Off
Option Explicit On

Partial Public Class dsLogbuch
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SicherheitseinweisungRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gesundheit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.GesundheitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gesundheit in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.GesundheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dokumentation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.DokumentationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dokumentation in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.DokumentationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Innen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.InnenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Innen in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.InnenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pantry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.PantryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pantry in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.PantryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EleAnlagen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.EleAnlagenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EleAnlagen in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.EleAnlagenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sprechfunk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.SprechfunkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sprechfunk in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.SprechfunkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.MotorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Motor in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.MotorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Segel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.SegelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Segel in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.SegelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wasser() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.WasserColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wasser in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.WasserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aussen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSicherheitseinweisung.AussenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aussen in Tabelle Sicherheitseinweisung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSicherheitseinweisung.AussenColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LogdatenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLogdaten = CType(Me.Table,LogdatenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableLogdaten.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableLogdaten.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toerbezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogdaten.ToerbezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toerbezeichnung in Tabelle Logdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogdaten.ToerbezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLogdaten.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle Logdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogdaten.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uhrzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogdaten.UhrzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Uhrzeit in Tabelle Logdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogdaten.UhrzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WindRichtung() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogdaten.WindRichtungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WindRichtung in Tabelle Logdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogdaten.WindRichtungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Windstaerke() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogdaten.WindstaerkeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Windstaerke in Tabelle Logdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogdaten.WindstaerkeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ToerndatenRow
        Inherits Global.System.Data.DataRow
        
        Private tableToerndaten As ToerndatenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableToerndaten = CType(Me.Table,ToerndatenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableToerndaten.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableToerndaten.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toernbezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.ToernbezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toernbezeichnung in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.ToernbezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeemeilenM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.SeemeilenMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SeemeilenM in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.SeemeilenMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeemeilenS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.SeemeilenSColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SeemeilenS in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.SeemeilenSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MotorStd() As Single
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.MotorStdColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MotorStd in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.MotorStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtfahrten() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.NachtfahrtenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtfahrten in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.NachtfahrtenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtansteuerungen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.NachtansteuerungenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtansteuerungen in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.NachtansteuerungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KartenMissweisung() As Single
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.KartenMissweisungColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KartenMissweisung in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.KartenMissweisungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonnenaufgang() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.SonnenaufgangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonnenaufgang in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.SonnenaufgangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonnenuntergang() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.SonnenuntergangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonnenuntergang in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.SonnenuntergangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Navtexstationen() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.NavtexstationenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Navtexstationen in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.NavtexstationenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vollmond() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.VollmondColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vollmond in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.VollmondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxTidenhub() As Single
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.MaxTidenhubColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MaxTidenhub in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.MaxTidenhubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstiges() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.SonstigesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstiges in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.SonstigesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GeplanteRoute() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.GeplanteRouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GeplanteRoute in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.GeplanteRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KassaManager() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.KassaManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KassaManager in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.KassaManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ersteinzahlung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.ErsteinzahlungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ersteinzahlung in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.ErsteinzahlungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PantryManager() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.PantryManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PantryManager in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.PantryManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ersteinkauf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.ErsteinkaufColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ersteinkauf in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.ErsteinkaufColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevierBild() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.RevierBildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RevierBild in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.RevierBildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GefahreneRoute() As String
            Get
                Try 
                    Return CType(Me(Me.tableToerndaten.GefahreneRouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GefahreneRoute in Tabelle Toerndaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToerndaten.GefahreneRouteColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TempRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemp = CType(Me.Table,TempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTemp.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTemp.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld40() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld40 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld41() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld41 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld42() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld42 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld43() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld43 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld44() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld44 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld45() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld45 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld46() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld46 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld47() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld47 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld48() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld48 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld49() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld49 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld50() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp.Feld50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld50 in Tabelle Temp ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp.Feld50Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BootLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableBootLog As BootLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBootLog = CType(Me.Table,BootLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBootLog.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBootLog.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bootname() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootLog.BootnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bootname in Tabelle BootLog ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootLog.BootnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motormarke() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootLog.MotormarkeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Motormarke in Tabelle BootLog ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootLog.MotormarkeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beibootmarke() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootLog.BeibootmarkeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beibootmarke in Tabelle BootLog ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootLog.BeibootmarkeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beobootleistung() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootLog.BeobootleistungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beobootleistung in Tabelle BootLog ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootLog.BeobootleistungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Baustoff() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootLog.BaustoffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Baustoff in Tabelle BootLog ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootLog.BaustoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BootsBild() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootLog.BootsBildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BootsBild in Tabelle BootLog ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootLog.BootsBildColumn) = value
            End Set
        End Property
    End Class
End Class
