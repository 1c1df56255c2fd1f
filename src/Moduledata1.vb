' Builds the SQL commands of OleDbDataAdapter objects from a table name and a list of column
' names, plus optional WHERE text, for use against Access .mdb databases over OleDb. The public
' entry points CreateAdapter1 and CreateAdapter2 only set the adapter's SelectCommand, through
' Create_SelectCommand or Create_SelectCommand2. The private builders make UPDATE, INSERT and
' DELETE commands with positional ? placeholders, and their parameters come from
' Create_UpdateParameter or Create_SelectParameter. Every builder takes nmax as the last index of
' member, not its length, and expects member and type to hold at least nmax+1 entries.
Imports System.Data.OleDb
Module Moduledata1
    'データセットの定義
    Public ocn1 As OleDbConnection
    Public ocn2 As OleDbConnection
    Public 整番1 As String
    ''' <summary>
    ''' Absolute paths to two Access database files, held module-wide; nothing in this module reads
    ''' them.
    ''' </summary>
    Public path1 As String = "c:\Program Files\BMS_1\data_source\MICHI.mdb"
    Public path2 As String = "c:\Program Files\BMS_1\data_source\inspection.mdb"
    '=========================adapter生成=====================================================================================
    Public Sub CreateAdapter1(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
              ByVal tbname As String, ByVal member() As String, ByVal type() As Integer, ByVal nmax As Integer)
        Dim sql(nmax) As String
        ' The adapter passed in must already exist, because only its SelectCommand is assigned and
        ' no new adapter is created.
        Create_SelectCommand(ocn, oda, tbname, member, nmax)
    End Sub
    ''' <summary>
    ''' Joins member(0) to member(nmax) with commas and no spaces, so with member={"A","B","C"} and
    ''' nmax=2 the text is " SELECT A,B,C FROM T"; with nmax=0 the loop is skipped and only
    ''' member(0) is selected.
    ''' </summary>
    Public Sub Create_SelectCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, ByVal tbname As String, _
           ByVal member() As String, ByVal nmax As Integer)
        Dim cmd As New OleDbCommand
        cmd.Connection = ocn
        Dim i As Integer
        Dim SQL As String
        SQL = " SELECT "
        For i = 0 To nmax - 1
            SQL = SQL + member(i) + ","
        Next i
        SQL = SQL + member(nmax)
        cmd.CommandText = SQL + " FROM " + tbname
        oda.SelectCommand = cmd
    End Sub
    ''' <summary>
    ''' For member={"ID","NM"} and nmax=1 this yields " UPDATE T SET ID=?,NM=? WHERE (ID=?) AND
    ''' (NM=?)" with four parameters, because every column appears once in SET and once in WHERE.
    ''' </summary>
    Private Sub Create_UpdateCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                                    ByVal tbname As String, ByVal member() As String, ByVal nmax As Integer, _
                                    ByVal type() As Integer)
        Dim cmd As New OleDbCommand
        cmd.Connection = ocn
        Dim i, j, k As Integer
        Dim prm As OleDbParameter
        Dim setsql As String = " SET "
        For j = 0 To nmax - 1
            setsql += member(j) + "=?,"
        Next j
        setsql += member(nmax) + "=?"
        Dim wheresql As String = " WHERE ("
        For j = 0 To nmax - 1
            wheresql += member(j) + "=?) AND ("
        Next j
        wheresql += member(nmax) + "=?)"
        cmd.CommandText = " UPDATE " + tbname + setsql + wheresql
        oda.UpdateCommand = cmd
        ' OleDb binds ? placeholders by position, so the SET parameters must be added first and in
        ' the same column order as the SET list.
        For j = 0 To nmax
            Create_UpdateParameter(prm, member(j), type(j))
            oda.UpdateCommand.Parameters.Add(prm)
        Next j
        ' The WHERE parameters take the row's Original values, so a row is written only where
        ' every column still holds the value it had when it was read.
        For j = 0 To nmax
            Create_SelectParameter(prm, member(j), type(j))
            oda.UpdateCommand.Parameters.Add(prm)
        Next j
    End Sub
    ''' <summary>
    ''' nmax arrives here as a String and is turned into a number by the loop bounds and by CInt
    ''' below.
    ''' </summary>
    Private Sub Create_InsertCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                                     ByVal tbname As String, ByVal member() As String, ByVal nmax As String, _
                                     ByVal type() As Integer)
        Dim cmd As New OleDbCommand
        cmd.Connection = ocn
        Dim i As Integer
        Dim prm As OleDbParameter
        Dim setsql As String
        Dim insertsql As String = " ("
        For i = 0 To nmax - 1
            insertsql = insertsql + member(i) + ","
        Next i
        insertsql = insertsql + member(nmax) + ")"
        setsql = " VALUES ("
        For i = 0 To nmax - 1
            setsql += " ?,"
        Next i
        setsql += " ?)"
        cmd.CommandText = "INSERT INTO " + tbname + insertsql + setsql
        oda.InsertCommand = cmd
        ' An INSERT has no WHERE, so one Current-version parameter per column is enough, in the
        ' same order as the column list.
        For i = 0 To CInt(nmax)
            Create_UpdateParameter(prm, member(i), type(i))
            oda.InsertCommand.Parameters.Add(prm)
        Next i
    End Sub
    ''' <summary>
    ''' Deletes only the row whose every column equals the Original value it had when read, for
    ''' example " DELETE FROM T WHERE (ID=?) AND (NM=?)".
    ''' </summary>
    Private Sub Create_DeleteCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                                     ByVal tbname As String, ByVal member() As String, ByVal nmax As Integer, _
                                     ByVal type() As Integer)
        Dim cmd As New OleDbCommand
        cmd.Connection = ocn
        Dim i As Integer
        Dim prm As OleDbParameter
        Dim sql As String = " WHERE ("
        For i = 0 To nmax - 1
            sql = sql + member(i) + "=?) AND ("
        Next i
        sql = sql + member(nmax) + "=?)"
        cmd.CommandText = "DELETE FROM " + tbname + sql
        oda.DeleteCommand = cmd
        For i = 0 To nmax
            Create_SelectParameter(prm, member(i), type(i))
            oda.DeleteCommand.Parameters.Add(prm)
        Next i
    End Sub
    ''' <summary>
    ''' Type codes 1 to 5 map to Integer, Single, Double, VarWChar and Decimal; any other code
    ''' leaves OleDbType unset. The "Original_" name is only a label, since binding is by position.
    ''' </summary>
    Private Sub Create_SelectParameter(ByRef prm As OleDbParameter, ByVal member As String, ByVal Type As Integer)
        prm = New OleDbParameter
        prm.ParameterName = "Original_" + member
        Select Case Type
            Case 1
                prm.OleDbType = OleDbType.Integer
            Case 2
                prm.OleDbType = OleDbType.Single
            Case 3
                prm.OleDbType = OleDbType.Double
            Case 4
                prm.OleDbType = OleDbType.VarWChar
            Case 5
                prm.OleDbType = OleDbType.Decimal
        End Select
        prm.SourceColumn = member
        prm.SourceVersion = DataRowVersion.Original
    End Sub
    ''' <summary>
    ''' Uses the same type codes as Create_SelectParameter but reads the row's Current values, which
    ''' are the new data to write.
    ''' </summary>
    Private Sub Create_UpdateParameter(ByRef prm As OleDbParameter, ByVal member As String, ByVal type As Integer)
        prm = New OleDbParameter
        prm.ParameterName = member
        Select Case type
            Case 1
                prm.OleDbType = OleDbType.Integer
            Case 2
                prm.OleDbType = OleDbType.Single
            Case 3
                prm.OleDbType = OleDbType.Double
            Case 4
                prm.OleDbType = OleDbType.VarWChar
            Case 5
                prm.OleDbType = OleDbType.Decimal
        End Select
        prm.SourceColumn = member
        prm.SourceVersion = DataRowVersion.Current
    End Sub
    '================================Where付きセレクトコマンド================================================================
    Public Sub CreateAdapter2(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
             ByVal tbname As String, ByVal member() As String, ByVal type() As Integer, ByVal nmax As Integer, ByVal where句 As String)
        Dim sql(nmax) As String
        Create_SelectCommand2(ocn, oda, tbname, member, nmax, where句)
    End Sub
    Public Sub Create_SelectCommand2(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, ByVal tbname As String, _
           ByVal member() As String, ByVal nmax As Integer, ByVal where句 As String)
        Dim cmd As New OleDbCommand
        cmd.Connection = ocn
        Dim i As Integer
        Dim SQL As String
        SQL = " SELECT "
        For i = 0 To nmax - 1
            SQL = SQL + member(i) + ","
        Next i
        SQL = SQL + member(nmax)
        ' where句 is appended right after the table name with no space in between, so it must begin
        ' with its own space, as in " WHERE X=1".
        cmd.CommandText = SQL + " FROM " + tbname + where句
        oda.SelectCommand = cmd
    End Sub
End Module
