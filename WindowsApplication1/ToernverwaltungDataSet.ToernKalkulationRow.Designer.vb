Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernKalkulationRow
        Inherits Global.System.Data.DataRow
        
        Private tableToernKalkulation As ToernKalkulationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beschlagnahmerisiko() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.BeschlagnahmerisikoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beschlagnahmerisiko in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.BeschlagnahmerisikoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kautionsversicherung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.KautionsversicherungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kautionsversicherung in Tabelle ToernKalkulation ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.KautionsversicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rücktrittsversicherung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.RücktrittsversicherungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rücktrittsversicherung in Tabelle ToernKalkulation ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.RücktrittsversicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Treibstoff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.TreibstoffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Treibstoff in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.TreibstoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bunkern() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.BunkernColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bunkern in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.BunkernColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Landmahlzeiten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.LandmahlzeitenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Landmahlzeiten in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.LandmahlzeitenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marinakosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.MarinakostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marinakosten in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.MarinakostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Crewanzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.CrewanzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Crewanzahl in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.CrewanzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Leihwagen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.LeihwagenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Leihwagen in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.LeihwagenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkipperVersicherung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.SkipperVersicherungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SkipperVersicherung in Tabelle ToernKalkulation ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.SkipperVersicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkipperCharterkosten() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.SkipperCharterkostenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SkipperCharterkosten in Tabelle ToernKalkulation ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.SkipperCharterkostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkipperBordkassa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.SkipperBordkassaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SkipperBordkassa in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.SkipperBordkassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flughafen() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.FlughafenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Flughafen in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.FlughafenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstigekosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.SonstigekostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstigekosten in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.SonstigekostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Boot() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.BootColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Boot in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.BootColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Crewanteil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.CrewanteilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Crewanteil in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.CrewanteilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aussenborder() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.AussenborderColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aussenborder in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.AussenborderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Endreinigung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.EndreinigungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Endreinigung in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.EndreinigungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rabatt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.Rabatt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rabatt1 in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.Rabatt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rabatt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.Rabatt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rabatt2 in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.Rabatt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Permit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.PermitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Permit in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.PermitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skipperverdienst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.SkipperverdienstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Skipperverdienst in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.SkipperverdienstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toernanfang() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.ToernanfangColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toernanfang in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.ToernanfangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toernende() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.ToernendeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toernende in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.ToernendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skipper() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.SkipperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Skipper in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.SkipperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Route in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.RouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserve1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.Reserve1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reserve1 in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.Reserve1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserve2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.Reserve2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reserve2 in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.Reserve2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserve3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.Reserve3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reserve3 in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.Reserve3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserve4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.Reserve4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reserve4 in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.Reserve4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserve5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.Reserve5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reserve5 in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.Reserve5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Folgeschadenversicherung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.FolgeschadenversicherungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Folgeschadenversicherung in Tabelle ToernKalkulation ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.FolgeschadenversicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stornoversicherung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.StornoversicherungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stornoversicherung in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.StornoversicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StornoPerzent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.StornoPerzentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StornoPerzent in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.StornoPerzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StornoPerz() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.StornoPerzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StornoPerz in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.StornoPerzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BruttoChartVerAnteil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.BruttoChartVerAnteilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BruttoChartVerAnteil in Tabelle ToernKalkulation ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.BruttoChartVerAnteilColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
