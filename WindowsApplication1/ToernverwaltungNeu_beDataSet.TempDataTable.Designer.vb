Partial Public Class ToernverwaltungNeu_beDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TempRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFeld0 = New Global.System.Data.DataColumn("Feld0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld0)
            Me.columnFeld1 = New Global.System.Data.DataColumn("Feld1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld1)
            Me.columnFeld2 = New Global.System.Data.DataColumn("Feld2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld2)
            Me.columnFeld3 = New Global.System.Data.DataColumn("Feld3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld3)
            Me.columnFeld4 = New Global.System.Data.DataColumn("Feld4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld4)
            Me.columnFeld5 = New Global.System.Data.DataColumn("Feld5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld5)
            Me.columnFeld6 = New Global.System.Data.DataColumn("Feld6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld6)
            Me.columnFeld7 = New Global.System.Data.DataColumn("Feld7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld7)
            Me.columnFeld8 = New Global.System.Data.DataColumn("Feld8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld8)
            Me.columnFeld9 = New Global.System.Data.DataColumn("Feld9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld9)
            Me.columnFeld10 = New Global.System.Data.DataColumn("Feld10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld10)
            Me.columnFeld11 = New Global.System.Data.DataColumn("Feld11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld11)
            Me.columnFeld12 = New Global.System.Data.DataColumn("Feld12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld12)
            Me.columnFeld13 = New Global.System.Data.DataColumn("Feld13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld13)
            Me.columnFeld14 = New Global.System.Data.DataColumn("Feld14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld14)
            Me.columnFeld15 = New Global.System.Data.DataColumn("Feld15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld15)
            Me.columnFeld16 = New Global.System.Data.DataColumn("Feld16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld16)
            Me.columnFeld17 = New Global.System.Data.DataColumn("Feld17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld17)
            Me.columnFeld18 = New Global.System.Data.DataColumn("Feld18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld18)
            Me.columnFeld19 = New Global.System.Data.DataColumn("Feld19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld19)
            Me.columnFeld20 = New Global.System.Data.DataColumn("Feld20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld20)
            Me.columnfeld21 = New Global.System.Data.DataColumn("feld21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld21)
            Me.columnfeld22 = New Global.System.Data.DataColumn("feld22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld22)
            Me.columnfeld23 = New Global.System.Data.DataColumn("feld23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld23)
            Me.columnfeld24 = New Global.System.Data.DataColumn("feld24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld24)
            Me.columnfeld25 = New Global.System.Data.DataColumn("feld25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld25)
            Me.columnfeld26 = New Global.System.Data.DataColumn("feld26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld26)
            Me.columnfeld27 = New Global.System.Data.DataColumn("feld27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld27)
            Me.columnfeld28 = New Global.System.Data.DataColumn("feld28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeld28)
            Me.columnFeld29 = New Global.System.Data.DataColumn("Feld29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld29)
            Me.columnFeld30 = New Global.System.Data.DataColumn("Feld30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld30)
            Me.columnFeld31 = New Global.System.Data.DataColumn("Feld31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld31)
            Me.columnFeld32 = New Global.System.Data.DataColumn("Feld32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld32)
            Me.columnFeld33 = New Global.System.Data.DataColumn("Feld33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld33)
            Me.columnFeld34 = New Global.System.Data.DataColumn("Feld34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld34)
            Me.columnFeld35 = New Global.System.Data.DataColumn("Feld35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld35)
            Me.columnFeld36 = New Global.System.Data.DataColumn("Feld36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld36)
            Me.columnFeld37 = New Global.System.Data.DataColumn("Feld37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld37)
            Me.columnFeld38 = New Global.System.Data.DataColumn("Feld38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld38)
            Me.columnFeld39 = New Global.System.Data.DataColumn("Feld39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld39)
            Me.columnFeld40 = New Global.System.Data.DataColumn("Feld40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld40)
            Me.columnFeld41 = New Global.System.Data.DataColumn("Feld41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld41)
            Me.columnFeld42 = New Global.System.Data.DataColumn("Feld42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld42)
            Me.columnFeld43 = New Global.System.Data.DataColumn("Feld43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld43)
            Me.columnFeld44 = New Global.System.Data.DataColumn("Feld44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld44)
            Me.columnFeld45 = New Global.System.Data.DataColumn("Feld45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld45)
            Me.columnFeld46 = New Global.System.Data.DataColumn("Feld46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld46)
            Me.columnFeld47 = New Global.System.Data.DataColumn("Feld47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld47)
            Me.columnFeld48 = New Global.System.Data.DataColumn("Feld48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld48)
            Me.columnFeld49 = New Global.System.Data.DataColumn("Feld49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld49)
            Me.columnFeld50 = New Global.System.Data.DataColumn("Feld50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld50)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnFeld0.MaxLength = 255
            Me.columnFeld1.MaxLength = 255
            Me.columnFeld2.MaxLength = 255
            Me.columnFeld3.MaxLength = 255
            Me.columnFeld4.MaxLength = 255
            Me.columnFeld5.MaxLength = 255
            Me.columnFeld6.MaxLength = 255
            Me.columnFeld7.MaxLength = 255
            Me.columnFeld8.MaxLength = 255
            Me.columnFeld9.MaxLength = 255
            Me.columnFeld10.MaxLength = 255
            Me.columnFeld11.MaxLength = 255
            Me.columnFeld12.MaxLength = 255
            Me.columnFeld13.MaxLength = 255
            Me.columnFeld14.MaxLength = 255
            Me.columnFeld15.MaxLength = 255
            Me.columnFeld16.MaxLength = 255
            Me.columnFeld17.MaxLength = 255
            Me.columnFeld18.MaxLength = 255
            Me.columnFeld19.MaxLength = 255
            Me.columnFeld20.MaxLength = 255
            Me.columnfeld21.MaxLength = 255
            Me.columnfeld22.MaxLength = 536870910
            Me.columnfeld23.MaxLength = 255
            Me.columnfeld24.MaxLength = 255
            Me.columnfeld25.MaxLength = 255
            Me.columnfeld26.MaxLength = 255
            Me.columnfeld27.MaxLength = 255
            Me.columnfeld28.MaxLength = 255
            Me.columnFeld29.MaxLength = 255
            Me.columnFeld30.MaxLength = 255
            Me.columnFeld31.MaxLength = 255
            Me.columnFeld32.MaxLength = 255
            Me.columnFeld33.MaxLength = 255
            Me.columnFeld34.MaxLength = 255
            Me.columnFeld35.MaxLength = 255
            Me.columnFeld36.MaxLength = 255
            Me.columnFeld37.MaxLength = 255
            Me.columnFeld38.MaxLength = 255
            Me.columnFeld39.MaxLength = 255
            Me.columnFeld40.MaxLength = 255
            Me.columnFeld41.MaxLength = 255
            Me.columnFeld42.MaxLength = 255
            Me.columnFeld43.MaxLength = 255
            Me.columnFeld44.MaxLength = 255
            Me.columnFeld45.MaxLength = 255
            Me.columnFeld46.MaxLength = 255
            Me.columnFeld47.MaxLength = 255
            Me.columnFeld48.MaxLength = 255
            Me.columnFeld49.MaxLength = 255
            Me.columnFeld50.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTempRow() As TempRow
            Return CType(Me.NewRow,TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TempRowChangedEvent) Is Nothing) Then
                RaiseEvent TempRowChanged(Me, New TempRowChangeEvent(CType(e.Row,TempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TempRowChangingEvent) Is Nothing) Then
                RaiseEvent TempRowChanging(Me, New TempRowChangeEvent(CType(e.Row,TempRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
