Partial Public Class ToernverwaltungNeu_beDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFeld50Null() As Boolean
            Return Me.IsNull(Me.tableTemp.Feld50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFeld50Null()
            Me(Me.tableTemp.Feld50Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ToernKalkulationRow
        Inherits Global.System.Data.DataRow
        
        Private tableToernKalkulation As ToernKalkulationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableToernKalkulation = CType(Me.Table,ToernKalkulationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableToernKalkulation.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableToernKalkulation.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Toern() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.ToernColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Toern in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.ToernColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HinFlugNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.HinFlugNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HinFlugNr in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.HinFlugNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HinFlugDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.HinFlugDatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HinFlugDatum in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.HinFlugDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RueFlugNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.RueFlugNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RueFlugNr in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.RueFlugNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RueFlugDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.RueFlugDatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RueFlugDatum in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.RueFlugDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flugpreis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.FlugpreisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Flugpreis in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.FlugpreisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autoanreisekosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.AutoanreisekostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Autoanreisekosten in Tabelle ToernKalkulation ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.AutoanreisekostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marinaanfahrt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.MarinaanfahrtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marinaanfahrt in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.MarinaanfahrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marinarueckfahrt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.MarinarueckfahrtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marinarueckfahrt in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.MarinarueckfahrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einkaufstaxi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.EinkaufstaxiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Einkaufstaxi in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.EinkaufstaxiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Charterkosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.CharterkostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Charterkosten in Tabelle ToernKalkulation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.CharterkostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Haftpflichtversicherung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.HaftpflichtversicherungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Haftpflichtversicherung in Tabelle ToernKalkulation ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.HaftpflichtversicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unfallversicherung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.UnfallversicherungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unfallversicherung in Tabelle ToernKalkulation ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.UnfallversicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rechtsschutzversicherung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.RechtsschutzversicherungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rechtsschutzversicherung in Tabelle ToernKalkulation ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.RechtsschutzversicherungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beschlagnahmerisiko() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.BeschlagnahmerisikoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beschlagnahmerisiko in Tabelle ToernKalkulation ist DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rücktrittsversicherung in Tabelle ToernKalkulation ist DBN"& _ 
                            "ull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SkipperVersicherung in Tabelle ToernKalkulation ist DBNull"& _ 
                            ".", e)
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
        Public Property BruttoChartVerAnteil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.BruttoChartVerAnteilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BruttoChartVerAnteil in Tabelle ToernKalkulation ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.BruttoChartVerAnteilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettoChartVerAnteil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableToernKalkulation.NettoChartVerAnteilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettoChartVerAnteil in Tabelle ToernKalkulation ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableToernKalkulation.NettoChartVerAnteilColumn) = value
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
        
    End Class
    
End Class
