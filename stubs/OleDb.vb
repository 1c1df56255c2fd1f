' Stand-in for System.Data.OleDb with the Jet provider (Microsoft.Jet.OLEDB.4.0): neither exists here,
' and Mono's own System.Data.OleDb throws "OleDb is not implemented". It runs the program's SQL as
' written on one SQLite file per .mdb path through Mono.Data.Sqlite. "Data Source =C:\...\x.mdb" is the
' file "C:/.../x.mdb" under the working folder (backslashes read as slashes, the drive-lettered path as
' a relative one, as Mono's MONO_IOMAP=all read it). Columns come back with the .NET types Jet gives for
' their declared types. Only the members the program calls.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        [Decimal] = 14
        DBDate = 133
        VarWChar = 202
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    ' Jet's error when the .mdb file is missing (SQLite would make an empty file instead).
    Public Class OleDbException
        Inherits DbException
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OleDbConnection
        Inherits DbConnection
        Friend 接続 As SqliteConnection

        Public Overrides Property ConnectionString As String = ""

        ' The Data Source value as written ("Provider = ...;Data Source =C:\...").
        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each 項目 As String In ConnectionString.Split(";"c)
                    Dim kv() As String = 項目.Split(New Char() {"="c}, 2)
                    If kv.Length = 2 AndAlso String.Equals(kv(0).Trim, "Data Source", StringComparison.OrdinalIgnoreCase) Then Return kv(1).Trim
                Next
                Return ""
            End Get
        End Property

        Public Overrides Sub Open()
            If 接続 IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            ' Backslashes read as slashes; "C:/..." is not rooted here, so it lies under the working folder.
            ' A drive letter is the same in either case on Windows ("c:\..." is "C:\...").
            Dim 位置 As String = DataSource.Replace("\"c, "/"c)
            If 位置.Length > 1 AndAlso 位置(1) = ":"c Then 位置 = Char.ToUpper(位置(0)) & 位置.Substring(1)
            Dim ファイル As String = Path.GetFullPath(位置)
            If Not File.Exists(ファイル) Then Throw New OleDbException("Could not find file '" & DataSource & "'.")
            接続 = New SqliteConnection("Data Source=" & ファイル)
            接続.Open()
        End Sub

        Public Overrides Sub Close()
            If 接続 IsNot Nothing Then 接続.Dispose() : 接続 = Nothing
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(接続 Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' Tables restricted to "TABLE": the user tables, TABLE_NAME in column 2; a TABLE_NAME restriction
        ' (restrictions(2)) keeps the table of that name, compared without case as Jet does.
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            Dim cmd As New OleDbCommand("SELECT NULL AS TABLE_CATALOG, NULL AS TABLE_SCHEMA, name AS TABLE_NAME, 'TABLE' AS TABLE_TYPE " &
                                        "FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite!_%' ESCAPE '!' " &
                                        "AND (? IS NULL OR name = ? COLLATE NOCASE) ORDER BY name", Me)
            cmd.Parameters.AddWithValue("名前", restrictions(2))
            cmd.Parameters.AddWithValue("名前", restrictions(2))
            Return cmd.読込()
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException
        End Sub
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Unlike System.Data.OleDb, where Jet connections can begin a transaction, this stub
            ' throws NotSupportedException for every isolation level.
            Throw New NotSupportedException
        End Function
        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand(Nothing, Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Public Sub New()
        End Sub
        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Shadows Property Connection As OleDbConnection
        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection

        ' The SQL as written, its ? bound by position to Parameters in collection order.
        Private Function 作成() As SqliteCommand
            If Connection Is Nothing OrElse Connection.接続 Is Nothing Then Throw New InvalidOperationException("The command requires an open and available Connection.")
            Dim cmd As SqliteCommand = Connection.接続.CreateCommand()
            cmd.CommandText = CommandText
            For Each p As OleDbParameter In Parameters
                cmd.Parameters.Add(New SqliteParameter With {.Value = p.送る値()})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = 作成()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(読込().CreateDataReader())
        End Function

        ' What the adapters' Fill reads.
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return 読込().CreateDataReader()
        End Function

        ' The whole result, each column typed as Jet types its declared type. A computed column takes the
        ' type of its first value, whole numbers as Integer.
        Friend Function 読込() As DataTable
            Dim 表 As New DataTable
            Using cmd As SqliteCommand = 作成(), r As SqliteDataReader = cmd.ExecuteReader()
                Dim 型(r.FieldCount - 1) As Type
                For i As Integer = 0 To r.FieldCount - 1
                    型(i) = Jet型(r.GetDataTypeName(i))
                Next
                Dim 行 As New List(Of Object())
                While r.Read()
                    Dim 値(r.FieldCount - 1) As Object
                    r.GetValues(値)
                    行.Add(値)
                End While
                For i As Integer = 0 To r.FieldCount - 1
                    If 型(i) Is Nothing Then
                        型(i) = GetType(Object)
                        For Each 値 As Object() In 行
                            If Not IsDBNull(値(i)) Then 型(i) = If(TypeOf 値(i) Is Long, GetType(Integer), 値(i).GetType) : Exit For
                        Next
                    End If
                    Dim 名前 As String = r.GetName(i), 番号 As Integer = 0
                    While 表.Columns.Contains(名前)
                        番号 += 1 : 名前 = r.GetName(i) & 番号
                    End While
                    表.Columns.Add(名前, 型(i))
                Next
                For Each 値 As Object() In 行
                    For i As Integer = 0 To 値.Length - 1
                        If Not IsDBNull(値(i)) AndAlso 型(i) IsNot GetType(Object) AndAlso 値(i).GetType IsNot 型(i) Then
                            値(i) = If(型(i) Is GetType(DateTime) AndAlso TypeOf 値(i) Is String, DateTime.Parse(値(i), CultureInfo.InvariantCulture), Convert.ChangeType(値(i), 型(i), CultureInfo.InvariantCulture))
                        End If
                    Next
                    表.Rows.Add(値)
                Next
            End Using
            Return 表
        End Function

        Private Shared Function Jet型(ByVal 宣言 As String) As Type
            Select Case 宣言.Split("("c)(0).Trim.ToUpperInvariant
                Case "INTEGER", "SHORT", "SMALLINT" : Return GetType(Short)
                Case "LONG", "INT", "COUNTER", "AUTOINCREMENT" : Return GetType(Integer)
                Case "SINGLE", "REAL" : Return GetType(Single)
                Case "DOUBLE", "FLOAT" : Return GetType(Double)
                Case "DECIMAL", "CURRENCY", "NUMERIC", "MONEY" : Return GetType(Decimal)
                Case "TEXT", "CHAR", "VARCHAR", "MEMO", "LONGTEXT" : Return GetType(String)
                Case "DATETIME", "DATE" : Return GetType(DateTime)
                Case "BIT", "YESNO" : Return GetType(Boolean)
            End Select
            Return Nothing
        End Function

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                ' UpdatedRowSource always reads None here, and a value set on it is dropped;
                ' System.Data.OleDb keeps the value set and starts at Both.
                Return UpdateRowSource.None
            End Get
            Set(ByVal value As UpdateRowSource)
            End Set
        End Property
        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = value
            End Set
        End Property
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parameters
            End Get
        End Property
        Protected Overrides Property DbTransaction As DbTransaction
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Sub Cancel()
        End Sub
        ''' <summary>
        ''' Prepare does nothing in this stub, while System.Data.OleDb asks the provider to prepare
        ''' the command and throws when the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
        Public Overrides Function ExecuteScalar() As Object
            ' ExecuteScalar throws NotSupportedException here, where System.Data.OleDb returns the
            ' first column of the first row, or null when there are no rows.
            Throw New NotSupportedException
        End Function
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter
        Private 型 As OleDbType?

        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name : OleDbType = dataType : Me.Size = size : SourceColumn = srcColumn
        End Sub
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String,
                       ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction : Me.IsNullable = isNullable : Me.Precision = precision : Me.Scale = scale
            SourceVersion = srcVersion : Me.Value = value
        End Sub

        ' Unset, the type follows the value, as OLE DB infers it.
        Public Property OleDbType As OleDbType
            Get
                ' Unset, this getter reports VarWChar whatever Value holds, while
                ' System.Data.OleDb reports the type it infers from Value.
                Return If(型, OleDbType.VarWChar)
            End Get
            Set(ByVal value As OleDbType)
                型 = value
            End Set
        End Property

        ' The value as SQLite gets it, converted to the parameter's type. A Single goes as its shortest
        ' decimal text, which the column's numeric affinity reads as SQLite read a script's 0.1: the file
        ' keeps Single columns in that form, so the adapters' "c = ?" checks find the rows Fill returned.
        ' Dates go as ISO text.
        Friend Function 送る値() As Object
            Dim v As Object = Value
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If TypeOf v Is Single OrElse 型 = OleDbType.Single Then Return CSng(v).ToString("R", CultureInfo.InvariantCulture)
            Select Case 型
                Case OleDbType.Integer : v = CInt(v)
                Case OleDbType.Double : v = CDbl(v)
                Case OleDbType.Decimal : v = CDec(v)
                Case OleDbType.DBDate : v = CDate(v).Date
            End Select
            If TypeOf v Is DateTime Then Return CDate(v).ToString(If(CDate(v).TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture)
            Return v
        End Function

        ''' <summary>
        ''' DbType is kept apart from OleDbType here, so setting one leaves the other unchanged; in
        ''' System.Data.OleDb, setting either one also sets the other.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte
        ''' <summary>
        ''' ResetDbType does nothing in this stub, where System.Data.OleDb puts the type back to be
        ''' inferred from Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly 一覧 As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            一覧.Add(value)
            Return value
        End Function
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = parameterName, .Value = value})
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            一覧.Add(value)
            Return 一覧.Count - 1
        End Function
        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub
        Public Overrides ReadOnly Property Count As Integer
            Get
                Return 一覧.Count
            End Get
        End Property
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return 一覧
            End Get
        End Property
        Public Overrides Sub Clear()
            一覧.Clear()
        End Sub
        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return 一覧.Contains(value)
        End Function
        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(一覧, ICollection).CopyTo(array, index)
        End Sub
        Public Overrides Function GetEnumerator() As IEnumerator
            Return 一覧.GetEnumerator()
        End Function
        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return 一覧(index)
        End Function
        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return 一覧(IndexOf(parameterName))
        End Function
        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return 一覧.IndexOf(value)
        End Function
        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return 一覧.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function
        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            一覧.Insert(index, value)
        End Sub
        Public Overrides Sub Remove(ByVal value As Object)
            一覧.Remove(value)
        End Sub
        Public Overrides Sub RemoveAt(ByVal index As Integer)
            一覧.RemoveAt(index)
        End Sub
        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            RemoveAt(IndexOf(parameterName))
        End Sub
        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            一覧(index) = value
        End Sub
        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            一覧(IndexOf(parameterName)) = value
        End Sub
    End Class

    ' A forward reader over the result that ExecuteReader has read.
    Public Class OleDbDataReader
        Private ReadOnly 読取 As DataTableReader
        Friend Sub New(ByVal r As DataTableReader)
            読取 = r
        End Sub
        Public Function Read() As Boolean
            Return 読取.Read()
        End Function
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return 読取(name)
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return 読取(index)
            End Get
        End Property
        Public Sub Close()
            読取.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return MyBase.SelectCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return MyBase.InsertCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property
        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return MyBase.UpdateCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return MyBase.DeleteCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
