Partial Public Class ExportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BootERow
        Inherits Global.System.Data.DataRow
        
        Private tableBootE As BootEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kojenanzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBootE.KojenanzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kojenanzahl in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.KojenanzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nassraeumeanzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBootE.NassraeumeanzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nassraeumeanzahl in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.NassraeumeanzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBootE.MotorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Motor in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.MotorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kaution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.KautionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kaution in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.KautionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bild() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.BildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bild in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.BildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Charterfirma() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.CharterfirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Charterfirma in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.CharterfirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property test() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.testColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte test in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.testColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grosssegelart() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.GrosssegelartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Grosssegelart in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.GrosssegelartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Baujahr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBootE.BaujahrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Baujahr in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.BaujahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marinaort() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.MarinaortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marinaort in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.MarinaortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marina() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.MarinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marina in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.MarinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ansprechsperson() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.AnsprechspersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ansprechsperson in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.AnsprechspersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.MobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mobile in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Radar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBootE.RadarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Radar in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.RadarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bugstrahlruder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBootE.BugstrahlruderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bugstrahlruder in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.BugstrahlruderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Clubnachlas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBootE.ClubnachlasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Clubnachlas in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.ClubnachlasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MMSI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.MMSIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MMSI in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.MMSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Heizung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBootE.HeizungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Heizung in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.HeizungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Klimaanlage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBootE.KlimaanlageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Klimaanlage in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.KlimaanlageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBootE.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motoryacht() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBootE.MotoryachtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Motoryacht in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.MotoryachtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Segelyacht() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBootE.SegelyachtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Segelyacht in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.SegelyachtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reinigung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.ReinigungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reinigung in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.ReinigungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bettzeug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.BettzeugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bettzeug in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.BettzeugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aussenborder() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.AussenborderColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aussenborder in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.AussenborderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.GasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gas in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.GasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spinaker() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.SpinakerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Spinaker in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.SpinakerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Permit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.PermitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Permit in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.PermitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marinakosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.MarinakostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Marinakosten in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.MarinakostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonstigeKosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.SonstigeKostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonstigeKosten in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.SonstigeKostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inverter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.InverterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Inverter in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.InverterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WiFi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBootE.WiFiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WiFi in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.WiFiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Verbrauch() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBootE.VerbrauchColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Verbrauch in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.VerbrauchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VerbrauchLiterproSm() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBootE.VerbrauchLiterproSmColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VerbrauchLiterproSm in Tabelle BootE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBootE.VerbrauchLiterproSmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBootnameNull() As Boolean
            Return Me.IsNull(Me.tableBootE.BootnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBootnameNull()
            Me(Me.tableBootE.BootnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMarkeNull() As Boolean
            Return Me.IsNull(Me.tableBootE.MarkeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMarkeNull()
            Me(Me.tableBootE.MarkeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSchiffstypNull() As Boolean
            Return Me.IsNull(Me.tableBootE.SchiffstypColumn)
        End Function
        
    End Class
    
End Class
