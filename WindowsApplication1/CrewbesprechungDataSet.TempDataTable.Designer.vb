Partial Public Class CrewbesprechungDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFeld0 As Global.System.Data.DataColumn
        
        Private columnFeld1 As Global.System.Data.DataColumn
        
        Private columnFeld2 As Global.System.Data.DataColumn
        
        Private columnFeld3 As Global.System.Data.DataColumn
        
        Private columnFeld4 As Global.System.Data.DataColumn
        
        Private columnFeld5 As Global.System.Data.DataColumn
        
        Private columnFeld6 As Global.System.Data.DataColumn
        
        Private columnFeld7 As Global.System.Data.DataColumn
        
        Private columnFeld8 As Global.System.Data.DataColumn
        
        Private columnFeld9 As Global.System.Data.DataColumn
        
        Private columnFeld10 As Global.System.Data.DataColumn
        
        Private columnFeld11 As Global.System.Data.DataColumn
        
        Private columnFeld12 As Global.System.Data.DataColumn
        
        Private columnFeld13 As Global.System.Data.DataColumn
        
        Private columnFeld14 As Global.System.Data.DataColumn
        
        Private columnFeld15 As Global.System.Data.DataColumn
        
        Private columnFeld16 As Global.System.Data.DataColumn
        
        Private columnFeld17 As Global.System.Data.DataColumn
        
        Private columnFeld18 As Global.System.Data.DataColumn
        
        Private columnFeld19 As Global.System.Data.DataColumn
        
        Private columnFeld20 As Global.System.Data.DataColumn
        
        Private columnfeld21 As Global.System.Data.DataColumn
        
        Private columnfeld22 As Global.System.Data.DataColumn
        
        Private columnfeld23 As Global.System.Data.DataColumn
        
        Private columnfeld24 As Global.System.Data.DataColumn
        
        Private columnfeld25 As Global.System.Data.DataColumn
        
        Private columnfeld26 As Global.System.Data.DataColumn
        
        Private columnfeld27 As Global.System.Data.DataColumn
        
        Private columnfeld28 As Global.System.Data.DataColumn
        
        Private columnFeld29 As Global.System.Data.DataColumn
        
        Private columnFeld30 As Global.System.Data.DataColumn
        
        Private columnFeld31 As Global.System.Data.DataColumn
        
        Private columnFeld32 As Global.System.Data.DataColumn
        
        Private columnFeld33 As Global.System.Data.DataColumn
        
        Private columnFeld34 As Global.System.Data.DataColumn
        
        Private columnFeld35 As Global.System.Data.DataColumn
        
        Private columnFeld36 As Global.System.Data.DataColumn
        
        Private columnFeld37 As Global.System.Data.DataColumn
        
        Private columnFeld38 As Global.System.Data.DataColumn
        
        Private columnFeld39 As Global.System.Data.DataColumn
        
        Private columnFeld40 As Global.System.Data.DataColumn
        
        Private columnFeld41 As Global.System.Data.DataColumn
        
        Private columnFeld42 As Global.System.Data.DataColumn
        
        Private columnFeld43 As Global.System.Data.DataColumn
        
        Private columnFeld44 As Global.System.Data.DataColumn
        
        Private columnFeld45 As Global.System.Data.DataColumn
        
        Private columnFeld46 As Global.System.Data.DataColumn
        
        Private columnFeld47 As Global.System.Data.DataColumn
        
        Private columnFeld48 As Global.System.Data.DataColumn
        
        Private columnFeld49 As Global.System.Data.DataColumn
        
        Private columnFeld50 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property feld28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeld28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TempRow
            Get
                Return CType(Me.Rows(index),TempRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TempRowChanging As TempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TempRowChanged As TempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TempRowDeleting As TempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TempRowDeleted As TempRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTempRow(ByVal row As TempRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTempRow( _
                    ByVal Feld0 As String,  _
                    ByVal Feld1 As String,  _
                    ByVal Feld2 As String,  _
                    ByVal Feld3 As String,  _
                    ByVal Feld4 As String,  _
                    ByVal Feld5 As String,  _
                    ByVal Feld6 As String,  _
                    ByVal Feld7 As String,  _
                    ByVal Feld8 As String,  _
                    ByVal Feld9 As String,  _
                    ByVal Feld10 As String,  _
                    ByVal Feld11 As String,  _
                    ByVal Feld12 As String,  _
                    ByVal Feld13 As String,  _
                    ByVal Feld14 As String,  _
                    ByVal Feld15 As String,  _
                    ByVal Feld16 As String,  _
                    ByVal Feld17 As String,  _
                    ByVal Feld18 As String,  _
                    ByVal Feld19 As String,  _
                    ByVal Feld20 As String,  _
                    ByVal feld21 As String,  _
                    ByVal feld22 As String,  _
                    ByVal feld23 As String,  _
                    ByVal feld24 As String,  _
                    ByVal feld25 As String,  _
                    ByVal feld26 As String,  _
                    ByVal feld27 As String,  _
                    ByVal feld28 As String,  _
                    ByVal Feld29 As String,  _
                    ByVal Feld30 As String,  _
                    ByVal Feld31 As String,  _
                    ByVal Feld32 As String,  _
                    ByVal Feld33 As String,  _
                    ByVal Feld34 As String,  _
                    ByVal Feld35 As String,  _
                    ByVal Feld36 As String,  _
                    ByVal Feld37 As String,  _
                    ByVal Feld38 As String,  _
                    ByVal Feld39 As String,  _
                    ByVal Feld40 As String,  _
                    ByVal Feld41 As String,  _
                    ByVal Feld42 As String,  _
                    ByVal Feld43 As String,  _
                    ByVal Feld44 As String,  _
                    ByVal Feld45 As String,  _
                    ByVal Feld46 As String,  _
                    ByVal Feld47 As String,  _
                    ByVal Feld48 As String,  _
                    ByVal Feld49 As String,  _
                    ByVal Feld50 As String) As TempRow
            Dim rowTempRow As TempRow = CType(Me.NewRow,TempRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Feld0, Feld1, Feld2, Feld3, Feld4, Feld5, Feld6, Feld7, Feld8, Feld9, Feld10, Feld11, Feld12, Feld13, Feld14, Feld15, Feld16, Feld17, Feld18, Feld19, Feld20, feld21, feld22, feld23, feld24, feld25, feld26, feld27, feld28, Feld29, Feld30, Feld31, Feld32, Feld33, Feld34, Feld35, Feld36, Feld37, Feld38, Feld39, Feld40, Feld41, Feld42, Feld43, Feld44, Feld45, Feld46, Feld47, Feld48, Feld49, Feld50}
            rowTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTempRow)
            Return rowTempRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TempRow
            Return CType(Me.Rows.Find(New Object() {ID}),TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempDataTable = CType(MyBase.Clone,TempDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFeld0 = MyBase.Columns("Feld0")
            Me.columnFeld1 = MyBase.Columns("Feld1")
            Me.columnFeld2 = MyBase.Columns("Feld2")
            Me.columnFeld3 = MyBase.Columns("Feld3")
            Me.columnFeld4 = MyBase.Columns("Feld4")
            Me.columnFeld5 = MyBase.Columns("Feld5")
            Me.columnFeld6 = MyBase.Columns("Feld6")
            Me.columnFeld7 = MyBase.Columns("Feld7")
            Me.columnFeld8 = MyBase.Columns("Feld8")
            Me.columnFeld9 = MyBase.Columns("Feld9")
            Me.columnFeld10 = MyBase.Columns("Feld10")
            Me.columnFeld11 = MyBase.Columns("Feld11")
            Me.columnFeld12 = MyBase.Columns("Feld12")
            Me.columnFeld13 = MyBase.Columns("Feld13")
            Me.columnFeld14 = MyBase.Columns("Feld14")
            Me.columnFeld15 = MyBase.Columns("Feld15")
            Me.columnFeld16 = MyBase.Columns("Feld16")
            Me.columnFeld17 = MyBase.Columns("Feld17")
            Me.columnFeld18 = MyBase.Columns("Feld18")
            Me.columnFeld19 = MyBase.Columns("Feld19")
            Me.columnFeld20 = MyBase.Columns("Feld20")
            Me.columnfeld21 = MyBase.Columns("feld21")
            Me.columnfeld22 = MyBase.Columns("feld22")
            Me.columnfeld23 = MyBase.Columns("feld23")
            Me.columnfeld24 = MyBase.Columns("feld24")
            Me.columnfeld25 = MyBase.Columns("feld25")
            Me.columnfeld26 = MyBase.Columns("feld26")
            Me.columnfeld27 = MyBase.Columns("feld27")
            Me.columnfeld28 = MyBase.Columns("feld28")
            Me.columnFeld29 = MyBase.Columns("Feld29")
            Me.columnFeld30 = MyBase.Columns("Feld30")
            Me.columnFeld31 = MyBase.Columns("Feld31")
            Me.columnFeld32 = MyBase.Columns("Feld32")
            Me.columnFeld33 = MyBase.Columns("Feld33")
            Me.columnFeld34 = MyBase.Columns("Feld34")
            Me.columnFeld35 = MyBase.Columns("Feld35")
            Me.columnFeld36 = MyBase.Columns("Feld36")
            Me.columnFeld37 = MyBase.Columns("Feld37")
            Me.columnFeld38 = MyBase.Columns("Feld38")
            Me.columnFeld39 = MyBase.Columns("Feld39")
            Me.columnFeld40 = MyBase.Columns("Feld40")
            Me.columnFeld41 = MyBase.Columns("Feld41")
            Me.columnFeld42 = MyBase.Columns("Feld42")
            Me.columnFeld43 = MyBase.Columns("Feld43")
            Me.columnFeld44 = MyBase.Columns("Feld44")
            Me.columnFeld45 = MyBase.Columns("Feld45")
            Me.columnFeld46 = MyBase.Columns("Feld46")
            Me.columnFeld47 = MyBase.Columns("Feld47")
            Me.columnFeld48 = MyBase.Columns("Feld48")
            Me.columnFeld49 = MyBase.Columns("Feld49")
            Me.columnFeld50 = MyBase.Columns("Feld50")
        End Sub
        
    End Class
    
End Class
