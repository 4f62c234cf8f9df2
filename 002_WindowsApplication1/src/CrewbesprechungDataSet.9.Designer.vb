Option Strict Off
Option Explicit On

Partial Public Class CrewbesprechungDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AblaufRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.ortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ort in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.ortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAblauf.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle Ablauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAblauf.R3Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AnRueckReiseRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnRueckReise As AnRueckReiseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnRueckReise = CType(Me.Table,AnRueckReiseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAnRueckReise.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAnRueckReise.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toernname() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.ToernnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toernname in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.ToernnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_Name in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_Ankunftort() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_AnkunftortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_Ankunftort in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_AnkunftortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_Rueckreise() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_RueckreiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_Rueckreise in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_RueckreiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_Ankunftzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_AnkunftzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_Ankunftzeit in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_AnkunftzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_Bemerkung in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_Kenntnisse() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_KenntnisseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_Kenntnisse in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_KenntnisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_AbresieZeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_AbresieZeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_AbresieZeit in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_AbresieZeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CW_Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.CW_TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CW_Telefon in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.CW_TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnRueckReise.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle AnRueckReise ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnRueckReise.R3Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CrewDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCrewDetails As CrewDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCrewDetails = CType(Me.Table,CrewDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCrewDetails.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCrewDetails.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toernname() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.ToernnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toernname in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.ToernnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenntnisse() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.KenntnisseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kenntnisse in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.KenntnisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BB1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.BB1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BB1 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.BB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.BS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BS1 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.BS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HB1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.HB1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HB1 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.HB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.HS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HS1 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.HS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stockoben() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.StockobenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stockoben in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.StockobenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stockunten() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.StockuntenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stockunten in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.StockuntenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BB2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.BB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BB2 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.BB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.BS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BS2 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.BS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HB2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.HB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HB2 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.HB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.HS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HS2 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.HS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bild() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewDetails.BildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bild in Tabelle CrewDetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewDetails.BildColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EinkaufslisteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEinkaufsliste = CType(Me.Table,EinkaufslisteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableEinkaufsliste.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEinkaufsliste.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toernname() As String
            Get
                Try 
                    Return CType(Me(Me.tableEinkaufsliste.ToernnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toernname in Tabelle Einkaufsliste ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEinkaufsliste.ToernnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableEinkaufsliste.GruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gruppe in Tabelle Einkaufsliste ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEinkaufsliste.GruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Artikel() As String
            Get
                Try 
                    Return CType(Me(Me.tableEinkaufsliste.ArtikelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Artikel in Tabelle Einkaufsliste ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEinkaufsliste.ArtikelColumn) = value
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
End Class
