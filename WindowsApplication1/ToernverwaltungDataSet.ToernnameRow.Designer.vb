Partial Public Class ToernverwaltungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernnameRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property letzterSegeltag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableToernname.letzterSegeltagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzterSegeltag in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.letzterSegeltagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bordkassa() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.BordkassaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bordkassa in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.BordkassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Route in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.RouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Logbuch() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.LogbuchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Logbuch in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.LogbuchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDToern() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.IDToernColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IDToern in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.IDToernColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtfahrtvon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Nachtfahrtvon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtfahrtvon1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Nachtfahrtvon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtfahrtbis1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Nachtfahrtbis1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtfahrtbis1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Nachtfahrtbis1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sm1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Sm1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sm1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Sm1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfDatumvon1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtfDatumvon1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfDatumvon1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtfDatumvon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtZeitvon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtZeitvon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtZeitvon1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtZeitvon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfDatumbis1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtfDatumbis1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfDatumbis1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtfDatumbis1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtZeitbis1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtZeitbis1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtZeitbis1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtZeitbis1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtFahrtvon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtFahrtvon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtFahrtvon2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtFahrtvon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtFahrtbis2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtFahrtbis2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtFahrtbis2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtFahrtbis2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.SM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SM2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.SM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtDatumvon2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtDatumvon2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtDatumvon2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtDatumvon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtZeitvon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtZeitvon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtZeitvon2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtZeitvon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtDatumbis2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtDatumbis2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtDatumbis2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtDatumbis2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtZeitbis2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.NachtZeitbis2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtZeitbis2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.NachtZeitbis2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50Start() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50StartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50Start in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50Ziel() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50ZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50Ziel in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50ZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50SmGes() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50SmGesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50SmGes in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50SmGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50smFB2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50smFB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50smFB2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50smFB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50DatumStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50DatumStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50DatumStart in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50DatumStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50ZeitStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50ZeitStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50ZeitStart in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50ZeitStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50DatumZiel() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50DatumZielColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50DatumZiel in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50DatumZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50ZeitZiel() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.Std50ZeitZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50ZeitZiel in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.Std50ZeitZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezHafen1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.GezHafen1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezHafen1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.GezHafen1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezDatum1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.GezDatum1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezDatum1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.GezDatum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezZeit1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.GezZeit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezZeit1 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.GezZeit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezHafen2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.GezHafen2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezHafen2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.GezHafen2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezDatum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernname.GezDatum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezDatum2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.GezDatum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezZeit2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.GezZeit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezZeit2 in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.GezZeit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4Start() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernname.FB4StartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4Start in Tabelle Toernname ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernname.FB4StartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
