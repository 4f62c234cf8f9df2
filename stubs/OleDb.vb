' Stand-in für den OleDb-Provider mit der Access/Jet-Datenbank (Microsoft.Jet.OLEDB.4.0).
' Unter Mono wirft System.Data.OleDb "OleDb is not implemented", und Jet gibt es unter Linux nicht.
' Diese Klassen tragen die Namen aus System.Data.OleDb, die das Programm aufruft; der Compiler
' nimmt sie vor denen aus System.Data. Die Arbeit tut SQLite über Mono.Data.Sqlite: eine .mdb-Datei
' ist hier eine SQLite-Datenbank. Wie bei Jet gelten: Data Source relativ zum Arbeitsverzeichnis,
' |DataDirectory| wie in ADO.NET, \ als Trennzeichen, Dateinamen ohne Rücksicht auf Groß- und
' Kleinschreibung, eine fehlende Datei ist ein Fehler, ?-Parameter nach ihrer Reihenfolge.
' Fill und Update leisten die Basisklassen aus System.Data.Common.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only a subset of the members of the real OleDbType enum; the values listed match those in
    ''' System.Data.OleDb.
    ''' </summary>
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private verbindung As SqliteConnection
        Private verbindungsText As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            verbindungsText = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return verbindungsText
            End Get
            Set(ByVal value As String)
                verbindungsText = value
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If verbindung Is Nothing Then Return ConnectionState.Closed
                Return verbindung.State
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                ' Resolves the full path and throws FileNotFoundException if the file is missing,
                ' unlike OleDb, which returns the Data Source text as given.
                Return Datei()
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed value, returned even while the connection is closed, unlike OleDb, which
                ' asks the provider and throws on a closed connection.
                Return "04.00.0000"
            End Get
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If State <> ConnectionState.Open Then Throw New InvalidOperationException("Die Verbindung ist nicht geöffnet.")
                Return verbindung
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("Die Verbindung ist bereits geöffnet.")
            verbindung = New SqliteConnection("Data Source=" & Datei() & ";FailIfMissing=True")
            verbindung.Open()
        End Sub

        Public Overrides Sub Close()
            If verbindung IsNot Nothing Then
                verbindung.Dispose()
                verbindung = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions are not supported here, unlike OleDb, whose BeginTransaction starts
            ' one.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        ' Die Datei aus "Data Source": |DataDirectory| wie in ADO.NET, sonst relativ zum
        ' Arbeitsverzeichnis; gibt es den Namen nicht genau so, gilt er ohne Groß/Klein.
        Private Function Datei() As String
            Dim teile As New DbConnectionStringBuilder()
            teile.ConnectionString = verbindungsText
            Dim quelle As String = CStr(teile("Data Source"))
            If quelle.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim ordner = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(ordner) Then ordner = AppDomain.CurrentDomain.BaseDirectory
                quelle = Path.Combine(ordner, quelle.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c))
            End If
            quelle = Path.GetFullPath(quelle.Replace("\"c, "/"c))
            If File.Exists(quelle) Then Return quelle
            If Directory.Exists(Path.GetDirectoryName(quelle)) Then
                For Each vorhanden In Directory.GetFiles(Path.GetDirectoryName(quelle))
                    If String.Equals(Path.GetFileName(vorhanden), Path.GetFileName(quelle), StringComparison.OrdinalIgnoreCase) Then Return vorhanden
                Next
            End If
            Throw New FileNotFoundException("Die Datei '" & quelle & "' wurde nicht gefunden.", quelle)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly parameterListe As New OleDbParameterCollection()
        Private verbindung As OleDbConnection
        Private befehlsText As String = ""
        Private zeilenQuelle As UpdateRowSource = UpdateRowSource.None

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return befehlsText
            End Get
            Set(ByVal value As String)
                befehlsText = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 0 and is never applied, unlike OleDb, whose default is 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' Stored-procedure and table-direct types are ignored and the text always runs as SQL,
        ''' unlike OleDb.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return zeilenQuelle
            End Get
            Set(ByVal value As UpdateRowSource)
                zeilenQuelle = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return verbindung
            End Get
            Set(ByVal value As OleDbConnection)
                verbindung = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return verbindung
            End Get
            Set(ByVal value As DbConnection)
                verbindung = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return parameterListe
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return parameterListe
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        ''' <summary>
        ''' Cancel and Prepare do nothing here, unlike OleDb.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Sqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using befehl = Sqlite()
                Return befehl.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using befehl = Sqlite()
                Return befehl.ExecuteScalar()
            End Using
        End Function

        ' Der SQL-Text geht so an SQLite, wie das Programm ihn gibt; die Parameter ohne Namen,
        ' damit SQLite sie wie Jet nach ihrer Reihenfolge den ? zuordnet.
        Private Function Sqlite() As SqliteCommand
            If verbindung Is Nothing Then Throw New InvalidOperationException("Der Befehl hat keine Verbindung.")
            Dim befehl = verbindung.Sqlite.CreateCommand()
            befehl.CommandText = befehlsText
            For Each parameter As OleDbParameter In parameterListe
                Dim wert = parameter.Value
                If wert Is Nothing Then wert = DBNull.Value
                ' Only the value is passed on; OleDbType, Size and Direction are ignored, so
                ' output parameters never get a value back, unlike OleDb.
                befehl.Parameters.Add(New SqliteParameter() With {.Value = wert})
            Next
            Return befehl
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = name
            ' Precision and scale are not kept, and setting OleDbType does not change DbType,
            ' unlike OleDb, where the two stay in step.
            Me.OleDbType = dataType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly liste As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            ' A null is stored, unlike OleDb, which throws ArgumentNullException.
            liste.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter() With {.ParameterName = parameterName, .Value = value})
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            liste.Add(CType(value, OleDbParameter))
            Return liste.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each wert In values
                Add(wert)
            Next
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return liste.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return liste
            End Get
        End Property

        Public Overrides Sub Clear()
            liste.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return liste.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(liste, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return liste.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return liste(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' An unknown name gives index -1 and so an ArgumentOutOfRangeException from the list,
            ' unlike OleDb's IndexOutOfRangeException; RemoveAt and SetParameter by name do the
            ' same.
            Return liste(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return liste.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return liste.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            liste.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            liste.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            liste.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            liste.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            liste(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            liste(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
