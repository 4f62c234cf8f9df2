Option Strict Off
Option Explicit On

Partial Public Class ExportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToernnameERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.R1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.R2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R3() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.R3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte R3 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtfahrtvon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Nachtfahrtvon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtfahrtvon1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Nachtfahrtvon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtfahrtbis1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Nachtfahrtbis1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtfahrtbis1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Nachtfahrtbis1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfDatumbis1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfDatumbis1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfDatumbis1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfDatumbis1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfZeitbis1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfZeitbis1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfZeitbis1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfZeitbis1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtfahrtvon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Nachtfahrtvon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtfahrtvon2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Nachtfahrtvon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachtfahrtbis2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Nachtfahrtbis2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachtfahrtbis2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Nachtfahrtbis2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sm1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.sm1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sm1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.sm1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sm2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.sm2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sm2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.sm2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfDatumvon1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfDatumvon1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfDatumvon1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfDatumvon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfZeitvon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfZeitvon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfZeitvon1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfZeitvon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfDatumvon2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfDatumvon2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfDatumvon2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfDatumvon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfZeitvon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfZeitvon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfZeitvon2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfZeitvon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfDatumbis2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfDatumbis2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfDatumbis2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfDatumbis2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtfZeitbis2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.NachtfZeitbis2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtfZeitbis2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.NachtfZeitbis2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50Ziel() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50ZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50Ziel in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50ZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50Start() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50StartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50Start in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50DatumStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50DatumStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50DatumStart in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50DatumStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50ZeitStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50ZeitStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50ZeitStart in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50ZeitStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50DatumZiel() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50DatumZielColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50DatumZiel in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50DatumZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50ZeitZiel() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50ZeitZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50ZeitZiel in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50ZeitZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50smGes() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50smGesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50smGes in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50smGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Std50smFB2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.Std50smFB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Std50smFB2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.Std50smFB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezDatum1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.GezDatum1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezDatum1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.GezDatum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezZeit1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.GezZeit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezZeit1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.GezZeit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezHafen1() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.GezHafen1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezHafen1 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.GezHafen1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezHafen2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.GezHafen2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezHafen2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.GezHafen2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezDatum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.GezDatum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezDatum2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.GezDatum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GezZeit2() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.GezZeit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GezZeit2 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.GezZeit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4Start() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.FB4StartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4Start in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.FB4StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4Ziel() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.FB4ZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4Ziel in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.FB4ZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4SmGes() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.FB4SmGesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4SmGes in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.FB4SmGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4SmFB3() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.FB4SmFB3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4SmFB3 in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.FB4SmFB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4DatumStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.FB4DatumStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4DatumStart in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.FB4DatumStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FB4ZeitStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableToernnameE.FB4ZeitStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FB4ZeitStart in Tabelle ToernnameE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToernnameE.FB4ZeitStartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
