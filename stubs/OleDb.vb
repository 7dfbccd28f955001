' 代替: System.Data.OleDb (Microsoft.Jet.OLEDB.4.0 / Access の 給与計算体験版DB.mdb) の代わり。
' プログラムと型付き DataSet の TableAdapter が呼ぶメンバーだけを持ち、Mono.Data.Sqlite の SQLite に渡す。
' 接続文字列の Data Source (C:\給与計算体験版\給与計算体験版DB.mdb など) は、My.Settings.DataFolder の
' フォルダー (空ならユーザーのアプリケーション データの 給与計算体験版) にある同名の .sqlite ファイルになる。
' ファイルが無ければ、埋め込みリソース db.schema.sql、続いてほかの db.*.sql を名前順に実行して作る。
' SQL の ? は OleDb と同じく位置で結び付く。
' Jet と同じく、数値の列に書いた日本語の書式の数の文字 ('510,000'、'\ 300,000') は数になり (作るときに数値の列ごとに
' 関数 JETNUM を呼ぶトリガーを置く)、SQL の名前は文字の幅を区別せずにデータベースの表・列の名前に合う。
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        IDispatch = 9
        [Error] = 10
        [Boolean] = 11
        [Variant] = 12
        IUnknown = 13
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        UnsignedSmallInt = 18
        UnsignedInt = 19
        BigInt = 20
        UnsignedBigInt = 21
        Filetime = 64
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTime = 134
        DBTimeStamp = 135
        PropVariant = 138
        VarNumeric = 139
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

    ''' <summary>Jet の接続の代わり: Data Source を SQLite ファイルに読み替える。</summary>
    Public NotInheritable Class OleDbConnection
        Inherits DbConnection
        Implements ICloneable

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection
        Friend CurrentTransaction As OleDbTransaction
        ''' <summary>ファイルごとの、表・列の名前とその NFKC 形 -> 名前</summary>
        Private Shared ReadOnly 名前表 As New Dictionary(Of String, Dictionary(Of String, String))
        Private 名前 As Dictionary(Of String, String)

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetNumber))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                ' Setting it while the connection is open is accepted, and the SQLite file already
                ' open stays in use, whereas System.Data.OleDb throws InvalidOperationException
                ' then.
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>接続文字列の Data Source の値</summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                For Each part In _connectionString.Split(";"c)
                    Dim i = part.IndexOf("="c)
                    If i > 0 AndAlso String.Equals(part.Substring(0, i).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Return part.Substring(i + 1).Trim()
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' A fixed string is returned even while closed, whereas OleDb reads the provider's
                ' version and throws InvalidOperationException on a closed connection.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>
        ''' Does nothing and never throws, whereas OleDb throws InvalidOperationException when the
        ''' connection is not open.
        ''' </summary>
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        End Sub

        ''' <summary>Data Source に当たる SQLite ファイルのパス</summary>
        Public ReadOnly Property FilePath() As String
            Get
                Dim folder = Global.PayrollAccountingTrial.My.MySettings.Default.DataFolder
                If String.IsNullOrEmpty(folder) Then
                    folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "給与計算体験版")
                End If
                Dim name = Path.GetFileNameWithoutExtension(DataSource.Replace("\"c, "/"c))
                If name = "" Then name = "給与計算体験版DB"
                Return Path.Combine(folder, name & ".sqlite")
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("接続は既に開いています。")
            Dim file = FilePath
            ' A missing file is built from the embedded scripts, whereas Jet fails to open a
            ' database file that does not exist.
            If Not IO.File.Exists(file) Then CreateDatabase(file)
            Inner = New SqliteConnection("Data Source=" & file & ";Version=3;Default Timeout=30")
            Inner.Open()
            If Not 名前表.TryGetValue(file, 名前) Then
                名前 = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each c In 列の一覧(Inner)
                    名前(c(0)) = c(0) : 名前(c(1)) = c(1)
                Next
                For Each n In 名前.Values.ToList()
                    If Not 名前.ContainsKey(n.Normalize(Text.NormalizationForm.FormKC)) Then 名前.Add(n.Normalize(Text.NormalizationForm.FormKC), n)
                Next
                名前表(file) = 名前
            End If
        End Sub

        ''' <summary>
        ''' Jet と同じく文字の幅を区別しない: SQL の名前 (引用符の文字の外) のうち、表・列の名前になく、NFKC 形が表・列の名前の
        ''' NFKC 形と同じもの (住民税第１回目、健康保険･厚生年金の加入) を、その名前 (住民税第1回目、健康保険・厚生年金の加入) にする。
        ''' </summary>
        Friend Function 名前を合わせる(ByVal sql As String) As String
            Return Regex.Replace(sql, "'[^']*'|""[^""]*""|[^\s,()=<>+\-*/;'""`\[\].!&|%^~?@:]+",
                Function(m)
                    Dim n As String = Nothing
                    If "'""".Contains(m.Value(0)) OrElse 名前.ContainsKey(m.Value) Then Return m.Value
                    If 名前.TryGetValue(m.Value.Normalize(Text.NormalizationForm.FormKC), n) Then Return n
                    Return m.Value
                End Function)
        End Function

        ''' <summary>表とビューの列: {表, 列, 型, "table" か "view"}</summary>
        Private Shared Function 列の一覧(ByVal cn As SqliteConnection) As List(Of String())
            Dim tables As New List(Of String())
            Using cmd As New SqliteCommand("SELECT name, type FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite_%'", cn), r = cmd.ExecuteReader()
                While r.Read()
                    tables.Add({r.GetString(0), r.GetString(1)})
                End While
            End Using
            Dim list As New List(Of String())
            For Each t In tables
                Using cmd As New SqliteCommand("PRAGMA table_info(" & 引用(t(0)) & ")", cn), r = cmd.ExecuteReader()
                    While r.Read()
                        list.Add({t(0), r.GetString(1), r.GetString(2).ToUpperInvariant(), t(1)})
                    End While
                End Using
            Next
            Return list
        End Function

        Private Shared Function 引用(ByVal name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function

        ''' <summary>埋め込みの db.schema.sql、続いてほかの db.*.sql を名前順に実行してデータベースを作る</summary>
        Private Shared Sub CreateDatabase(ByVal file As String)
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            Dim asm = GetType(OleDbConnection).Assembly
            Dim names = asm.GetManifestResourceNames().Where(Function(n) n.StartsWith("db.") AndAlso n.EndsWith(".sql") AndAlso n <> "db.schema.sql").OrderBy(Function(n) n, StringComparer.Ordinal).ToList()
            names.Insert(0, "db.schema.sql")
            Dim work = file & ".new"
            If IO.File.Exists(work) Then IO.File.Delete(work)
            Using cn As New SqliteConnection("Data Source=" & work & ";Version=3")
                cn.Open()
                Using tr = cn.BeginTransaction()
                    For Each name In names
                        Using s = asm.GetManifestResourceStream(name)
                            If s Is Nothing Then Continue For
                            Using reader As New StreamReader(s, Text.Encoding.UTF8), cmd = cn.CreateCommand()
                                cmd.Transaction = tr
                                cmd.CommandText = reader.ReadToEnd()
                                If cmd.CommandText.Trim() <> "" Then cmd.ExecuteNonQuery()
                            End Using
                        End Using
                    Next
                    ' 数値の列のある表ごとに、挿入・更新した行の数値の列を JETNUM で数にするトリガー。
                    ' 数にならない文字が残れば、Jet と同じく型の不一致で断る (RAISE はその文の変更をすべて戻す)
                    For Each t In 列の一覧(cn).Where(Function(c) c(3) = "table" AndAlso {"INT", "INTEGER", "SMALLINT", "CURRENCY", "DOUBLE"}.Contains(c(2))).GroupBy(Function(c) c(0))
                        Dim sets = String.Join(", ", t.Select(Function(c) 引用(c(1)) & "=JETNUM(" & 引用(c(1)) & ")"))
                        Dim types = String.Join(", ", t.Select(Function(c) "typeof(" & 引用(c(1)) & ")"))
                        For Each ev In {"INSERT", "UPDATE"}
                            Using cmd = cn.CreateCommand()
                                cmd.Transaction = tr
                                cmd.CommandText = "CREATE TRIGGER " & 引用(t.Key & "_数値_" & ev) & " AFTER " & ev & " ON " & 引用(t.Key) & " BEGIN UPDATE " & 引用(t.Key) & " SET " & sets & " WHERE rowid=NEW.rowid; " &
                                    "SELECT RAISE(ABORT, '抽出条件でデータ型が一致しません。') FROM " & 引用(t.Key) & " WHERE rowid=NEW.rowid AND 'text' IN (" & types & "); END"
                                cmd.ExecuteNonQuery()
                            End Using
                        Next
                    Next
                    tr.Commit()
                End Using
            End Using
            IO.File.Move(work, file)
        End Sub

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            CurrentTransaction = Nothing
            Inner.Dispose()
            Inner = Nothing
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction(isolationLevel)
        End Function

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return BeginTransaction(IsolationLevel.Unspecified)
        End Function

        Public Shadows Function BeginTransaction(ByVal isolationLevel As IsolationLevel) As OleDbTransaction
            If Inner Is Nothing Then Throw New InvalidOperationException("接続が開いていません。")
            ' The level is only stored for IsolationLevel, and SQLite begins its transaction the
            ' same way whatever it is, whereas OleDb passes the level to the provider.
            CurrentTransaction = New OleDbTransaction(Me, Inner.BeginTransaction(), isolationLevel)
            Return CurrentTransaction
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New OleDbConnection(_connectionString)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>SQLite の関数 JETNUM: 日本語の書式の数 (\ や ¥ の通貨記号、桁区切り、符号、小数) だけの文字を数にし、ほかはそのまま返す</summary>
    <SqliteFunction(Name:="JETNUM", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetNumber
        Inherits SqliteFunction

        Private Shared ReadOnly 書式 As New Globalization.NumberFormatInfo With {.CurrencySymbol = "\"}

        Public Overrides Function Invoke(ByVal args As Object()) As Object
            Dim s = TryCast(args(0), String)
            Dim d As Decimal
            If s Is Nothing OrElse Not Decimal.TryParse(s.Replace("¥"c, "\"c).Replace("￥"c, "\"c), Globalization.NumberStyles.Currency, 書式, d) Then Return args(0)
            If d = Decimal.Truncate(d) Then Return CLng(d)
            Return CDbl(d)
        End Function
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _level As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction, ByVal level As IsolationLevel)
            _connection = connection
            Me.Inner = inner
            _level = level
        End Sub

        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return _level
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
            If _connection.CurrentTransaction Is Me Then _connection.CurrentTransaction = Nothing
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
            If _connection.CurrentTransaction Is Me Then _connection.CurrentTransaction = Nothing
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand
        Implements ICloneable

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            Me.CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
            _connection = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' CommandTimeout and CommandType are stored, but MakeInner reads neither, so a timeout or
        ''' a StoredProcedure or TableDirect type has no effect here, unlike OleDb.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean = True
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing here, whereas OleDb tries to cancel a running command and
        ''' prepares the statement on the data source.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = MakeInner()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd = MakeInner()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd = MakeInner()
            Return New OleDbDataReader(cmd.ExecuteReader(behavior), cmd)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>? を位置の名前 (@p0, @p1, ...) に置き換えた SQLite のコマンドを作る</summary>
        Private Function MakeInner() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Inner Is Nothing Then
                Throw New InvalidOperationException("接続が開いていません。")
            End If
            Dim sql As New Text.StringBuilder()
            Dim n = 0
            Dim quote As Char = Nothing
            For Each c In _connection.名前を合わせる(_commandText)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                ElseIf c = "'"c OrElse c = """"c OrElse c = "`"c Then
                    quote = c
                ElseIf c = "["c Then
                    quote = "]"c
                ElseIf c = "?"c Then
                    sql.Append("@p" & n)
                    n += 1
                    Continue For
                End If
                sql.Append(c)
            Next
            Dim cmd As New SqliteCommand(sql.ToString(), _connection.Inner)
            ' A command without its own transaction joins the connection's pending one, whereas
            ' OleDb throws InvalidOperationException when the connection has a pending transaction
            ' and the command's Transaction is not set to it.
            Dim tr = If(_transaction, _connection.CurrentTransaction)
            If tr IsNot Nothing Then cmd.Transaction = tr.Inner
            For i = 0 To n - 1
                Dim value As Object = DBNull.Value
                ' Markers beyond the parameter count, and parameters whose Value is Nothing, are
                ' bound as NULL, whereas OleDb fails, saying a required parameter has no value.
                ' Direction, DbType and Size are not passed on, so output parameters are never
                ' filled.
                If i < _parameters.Count AndAlso _parameters(i).Value IsNot Nothing Then value = _parameters(i).Value
                cmd.Parameters.Add(New SqliteParameter("@p" & i, value))
            Next
            Return cmd
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim c As New OleDbCommand(_commandText, _connection, _transaction)
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(DirectCast(p.Clone(), OleDbParameter))
            Next
            Return c
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter
        Implements ICloneable

        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _dbType As DbType = DbType.String

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            Me.New(name, dataType)
            Me.Size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size)
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
                Select Case value
                    Case OleDbType.Integer : _dbType = DbType.Int32
                    Case OleDbType.SmallInt : _dbType = DbType.Int16
                    Case OleDbType.BigInt : _dbType = DbType.Int64
                    Case OleDbType.UnsignedTinyInt : _dbType = DbType.Byte
                    Case OleDbType.Boolean : _dbType = DbType.Boolean
                    Case OleDbType.Currency : _dbType = DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric : _dbType = DbType.Decimal
                    Case OleDbType.Double : _dbType = DbType.Double
                    Case OleDbType.Single : _dbType = DbType.Single
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp : _dbType = DbType.DateTime
                    Case OleDbType.Guid : _dbType = DbType.Guid
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : _dbType = DbType.Binary
                    ' Every other type becomes DbType.String here, whereas OleDb gives each its
                    ' own DbType, such as AnsiString for VarChar, SByte for TinyInt and Time for
                    ' DBTime.
                    Case Else : _dbType = DbType.String
                End Select
            End Set
        End Property

        Public Overrides Property DbType() As DbType
            Get
                Return _dbType
            End Get
            Set(ByVal value As DbType)
                ' Setting DbType leaves OleDbType unchanged here, whereas OleDb also sets the
                ' matching OleDbType.
                _dbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            OleDbType = OleDbType.VarWChar
        End Sub

        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object
        Public Shadows Property Precision() As Byte
        Public Shadows Property Scale() As Byte

        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function

        Public Overrides Function ToString() As String
            Return ParameterName
        End Function
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                ' A name that is not found gives index -1 and so ArgumentOutOfRangeException from
                ' the list, whereas OleDb throws IndexOutOfRangeException.
                Return _items(IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            ' Nothing, and a parameter already held by another collection, are both added here,
            ' whereas OleDb throws ArgumentNullException or ArgumentException for them.
            _items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType, size))
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType, size, sourceColumn))
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Sub AddRange(ByVal values As OleDbParameter())
            _items.AddRange(values)
        End Sub

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides ReadOnly Property IsFixedSize() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized() As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    ''' <summary>SQLite の読み取りをそのまま渡す。日付の列に日付として読めない文字があれば文字のまま返す。</summary>
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _inner As SqliteDataReader
        Private ReadOnly _command As SqliteCommand
        Private _names As String()

        Friend Sub New(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand)
            _inner = inner
            _command = command
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Try
                Return _inner.GetValue(ordinal)
            Catch ex As FormatException
                Dim s = _inner.GetString(ordinal)
                Dim d As DateTime
                If DateTime.TryParse(s, d) Then Return d
                Return s
            End Try
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _inner.GetFieldType(ordinal)
        End Function

        ''' <summary>Jet と同じく、結果に二度出る列名は「表名.列名」にする (SELECT 給与.*, 給与.実施年月 など)</summary>
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            If _names Is Nothing Then
                _names = New String(FieldCount - 1) {}
                Dim schema As DataTable = Nothing
                For i = 0 To FieldCount - 1
                    Dim name = _inner.GetName(i)
                    _names(i) = name
                    If Enumerable.Range(0, FieldCount).Count(Function(j) String.Equals(_inner.GetName(j), name, StringComparison.OrdinalIgnoreCase)) > 1 Then
                        If schema Is Nothing Then schema = _inner.GetSchemaTable()
                        Dim table = schema.Rows(i)("BaseTableName").ToString()
                        If table <> "" Then _names(i) = table & "." & name
                    End If
                Next
            End If
            Return _names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            For i = 0 To FieldCount - 1
                If String.Equals(GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _inner.GetSchemaTable()
        End Function

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _inner.NextResult()
        End Function

        Public Overrides Sub Close()
            _inner.Close()
            _command.Dispose()
        End Sub

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return 0
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            ' This getter and the other typed getters that follow convert the value with Convert,
            ' so a column can be read as another type, whereas OleDb throws InvalidCastException
            ' when the column's type differs.
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
