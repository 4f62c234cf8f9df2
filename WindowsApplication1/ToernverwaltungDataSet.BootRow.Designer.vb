Option Strict Off
Option Explicit On

Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BootRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kojenanzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.KojenanzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kojenanzahl in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.KojenanzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nassraeumeanzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.NassraeumeanzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nassraeumeanzahl in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.NassraeumeanzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MotorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Motor in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MotorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kaution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.KautionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kaution in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.KautionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bild() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.BildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bild in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.BildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Charterfirma() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.CharterfirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Charterfirma in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.CharterfirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property test() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.testColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte test in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.testColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grosssegelart() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.GrosssegelartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Grosssegelart in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.GrosssegelartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Baujahr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBoot.BaujahrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Baujahr in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.BaujahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marinaort() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MarinaortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marinaort in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MarinaortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marina() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MarinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marina in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MarinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ansprechsperson() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.AnsprechspersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ansprechsperson in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.AnsprechspersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mobile in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Radar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBoot.RadarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Radar in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.RadarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bugstrahlruder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBoot.BugstrahlruderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bugstrahlruder in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.BugstrahlruderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Clubnachlas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBoot.ClubnachlasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Clubnachlas in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.ClubnachlasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Heizung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBoot.HeizungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Heizung in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.HeizungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Klimaanlage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBoot.KlimaanlageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Klimaanlage in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.KlimaanlageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MMSI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MMSIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MMSI in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MMSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoot.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motoryacht() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MotoryachtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Motoryacht in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MotoryachtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Segelyacht() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBoot.SegelyachtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Segelyacht in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.SegelyachtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VerbrauchLiterproSm() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBoot.VerbrauchLiterproSmColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VerbrauchLiterproSm in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.VerbrauchLiterproSmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reinigung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.ReinigungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reinigung in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.ReinigungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bettzeug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.BettzeugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bettzeug in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.BettzeugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aussenborder() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.AussenborderColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aussenborder in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.AussenborderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.GasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gas in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.GasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spinaker() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.SpinakerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Spinaker in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.SpinakerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Permit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.PermitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Permit in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.PermitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marinakosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.MarinakostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marinakosten in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.MarinakostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonstigeKosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.SonstigeKostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonstigeKosten in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.SonstigeKostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inverter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.InverterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Inverter in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.InverterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WiFi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBoot.WiFiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WiFi in Tabelle Boot ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoot.WiFiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBootnameNull() As Boolean
            Return Me.IsNull(Me.tableBoot.BootnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBootnameNull()
            Me(Me.tableBoot.BootnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMarkeNull() As Boolean
            Return Me.IsNull(Me.tableBoot.MarkeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMarkeNull()
            Me(Me.tableBoot.MarkeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSchiffstypNull() As Boolean
            Return Me.IsNull(Me.tableBoot.SchiffstypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSchiffstypNull()
            Me(Me.tableBoot.SchiffstypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKielartNull() As Boolean
            Return Me.IsNull(Me.tableBoot.KielartColumn)
        End Function
        
    End Class
    
End Class
