' Stand-in for the OleDb provider and the Jet engine, which Mono lacks (its OleDb throws
' NotImplementedException). It takes precedence over Mono's classes and hands the work on to SQLite
' through Mono.Data.Sqlite, running the SQL that the forms build as Jet would (see JetSql below).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ''' <summary>
    ''' Opens the file that the connection string's Data Source names; the provider and the password
    ''' are not used.
    ''' </summary>
    Public Class OleDbConnection
        Implements IDisposable

        ''' <summary>
        ''' Unlike the real OleDbConnection, this class is no DbConnection. A command's base
        ''' Connection and Transaction are the SQLite ones held here.
        ''' </summary>
        Friend ReadOnly Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetVal))
            SqliteFunction.RegisterFunction(GetType(JetMid))
            SqliteFunction.RegisterFunction(GetType(JetStr))
        End Sub

        Public Sub New(ByVal connectionString As String)
            ' Backslashes become slashes so that a Windows-style path names the same file on
            ' Mono's file system.
            Dim tep As String = Regex.Match(connectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Sqlite = New SqliteConnection("Data Source=" & tep.Trim().Replace("\", "/"))
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Try
                ' By default Mono.Data.Sqlite creates a file that is missing, so a wrong path
                ' opens a new empty database here, where Jet would fail.
                Sqlite.Open()
            Catch ex As SqliteException
                ' The message is SQLite's text, not Jet's, and unlike the real OleDbException this
                ' one has no Errors collection.
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' A command whose text is Jet SQL; ? and @name markers bind in the order the parameters were
    ''' added.
    ''' </summary>
    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _lenh As SqliteCommand
        Private _cauLenh As String = ""

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            ' The real OleDbCommand accepts a Nothing connection. This one fails at once without
            ' one, since its SQLite command is built on connection.Sqlite.
            _lenh = New SqliteCommand(connection.Sqlite)
            CommandText = cmdText
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _cauLenh
            End Get
            Set(ByVal value As String)
                _cauLenh = value
                _lenh.CommandText = JetSql.ChuyenDoi(value)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                ' Each call wraps the same SQLite list anew, so parameters added through any
                ' wrapper stay on the command until Clear. Unlike OleDb, AddWithValue returns a
                ' SqliteParameter.
                Return New OleDbParameterCollection(_lenh.Parameters)
            End Get
        End Property

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(_lenh.ExecuteReader())
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return _lenh.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return _lenh.ExecuteScalar()
        End Function

        Public Overrides Sub Cancel()
            _lenh.Cancel()
        End Sub

        Public Overrides Sub Prepare()
            _lenh.Prepare()
        End Sub

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _lenh.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                _lenh.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return _lenh.CommandType
            End Get
            Set(ByVal value As CommandType)
                _lenh.CommandType = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _lenh.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _lenh.UpdatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _lenh.DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _lenh.DesignTimeVisible = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                ' This gives back the SqliteConnection, not an OleDbConnection. A connection set
                ' here must also be a SqliteConnection, or the cast throws.
                Return _lenh.Connection
            End Get
            Set(ByVal value As DbConnection)
                _lenh.Connection = CType(value, SqliteConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _lenh.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _lenh.Transaction
            End Get
            Set(ByVal value As DbTransaction)
                _lenh.Transaction = CType(value, SqliteTransaction)
            End Set
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return _lenh.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return _lenh.ExecuteReader(behavior)
        End Function
    End Class

    ''' <summary>
    ''' As in OleDb, parameters bind by position and a name may repeat: each one is added unnamed.
    ''' </summary>
    Public Class OleDbParameterCollection
        Private ReadOnly _danhSach As SqliteParameterCollection

        Friend Sub New(ByVal danhSach As SqliteParameterCollection)
            _danhSach = danhSach
        End Sub

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqliteParameter
            Dim thamSo As New SqliteParameter() With {.Value = value}
            _danhSach.Add(thamSo)
            Return thamSo
        End Function

        Public Sub Clear()
            _danhSach.Clear()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly _doc As SqliteDataReader

        Friend Sub New(ByVal doc As SqliteDataReader)
            _doc = doc
        End Sub

        Public Function Read() As Boolean
            Return _doc.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _doc(name)
            End Get
        End Property

        Public Sub Close()
            _doc.Close()
        End Sub
    End Class

    ''' <summary>
    ''' Fill and the table mappings are the framework's own; the select command is an OleDbCommand.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

    ''' <summary>
    ''' Rewrites the Jet SQL that the forms build into SQLite's: &amp; joins strings, @name markers
    ''' become ?, a SELECT item may use an alias defined before it in the same list, and VAL gives a
    ''' number that compares by value with a quoted literal.
    ''' </summary>
    Friend Module JetSql
        ''' <summary>Marks the characters that stand inside a quoted literal.</summary>
        Private Function TrongChuoi(ByVal sql As String) As Boolean()
            Dim dau(sql.Length - 1) As Boolean
            Dim ngoac As Char = Nothing
            For i As Integer = 0 To sql.Length - 1
                If ngoac = Nothing Then
                    If sql(i) = "'"c OrElse sql(i) = """"c Then ngoac = sql(i) : dau(i) = True
                Else
                    dau(i) = True
                    If sql(i) = ngoac Then ngoac = Nothing
                End If
            Next
            Return dau
        End Function

        ''' <summary>Index of the bracket that closes the one at mo, or -1.</summary>
        Private Function DongNgoac(ByVal sql As String, ByVal dau As Boolean(), ByVal mo As Integer) As Integer
            Dim sau As Integer = 0
            For i As Integer = mo To sql.Length - 1
                If dau(i) Then Continue For
                If sql(i) = "("c Then sau += 1
                If sql(i) = ")"c Then sau -= 1 : If sau = 0 Then Return i
            Next
            Return -1
        End Function

        Public Function ChuyenDoi(ByVal sql As String) As String
            If String.IsNullOrEmpty(sql) Then Return sql
            Dim dau As Boolean() = TrongChuoi(sql)
            Dim kq As New Text.StringBuilder()
            For i As Integer = 0 To sql.Length - 1
                If dau(i) Then
                    kq.Append(sql(i))
                ElseIf sql(i) = "&"c Then
                    kq.Append("||")
                ElseIf sql(i) = "@"c Then
                    kq.Append("?")
                    While i + 1 < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i + 1)) OrElse sql(i + 1) = "_"c)
                        i += 1
                    End While
                Else
                    kq.Append(sql(i))
                End If
            Next
            Return BocVal(ThayBiDanh(kq.ToString()))
        End Function

        ''' <summary>Puts each earlier alias's expression where a later SELECT item names it.</summary>
        Private Function ThayBiDanh(ByVal sql As String) As String
            ' Aliases are reused only in the item list of a leading SELECT, which is split at
            ' top-level commas and ends at the first top-level FROM. A later SELECT, as after
            ' UNION, is left as written.
            If Not sql.TrimStart().StartsWith("select", StringComparison.OrdinalIgnoreCase) Then Return sql
            Dim dau As Boolean() = TrongChuoi(sql)
            Dim batDau As Integer = sql.IndexOf("select", StringComparison.OrdinalIgnoreCase) + 6
            Dim muc As New List(Of String)
            Dim sau As Integer = 0, dauMuc As Integer = batDau, ketThuc As Integer = sql.Length
            For i As Integer = batDau To sql.Length - 1
                If dau(i) Then Continue For
                If sql(i) = "("c Then sau += 1
                If sql(i) = ")"c Then sau -= 1
                If sau = 0 AndAlso sql(i) = ","c Then muc.Add(sql.Substring(dauMuc, i - dauMuc)) : dauMuc = i + 1
                If sau = 0 AndAlso Regex.IsMatch(sql.Substring(i), "^\sfrom\s", RegexOptions.IgnoreCase) Then ketThuc = i : Exit For
            Next
            muc.Add(sql.Substring(dauMuc, ketThuc - dauMuc))
            Dim biDanh As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For j As Integer = 0 To muc.Count - 1
                For Each ten As String In biDanh.Keys
                    muc(j) = Regex.Replace(muc(j), "\b" & ten & "\b", "(" & biDanh(ten) & ")", RegexOptions.IgnoreCase)
                Next
                Dim m As Match = Regex.Match(muc(j), "^\s*(.+?)\s+as\s+(\w+)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                If m.Success Then biDanh(m.Groups(2).Value) = m.Groups(1).Value
            Next
            Return sql.Substring(0, batDau) & String.Join(",", muc) & sql.Substring(ketThuc)
        End Function

        ''' <summary>Wraps each VAL(...) as CAST(VAL(...) AS DOUBLE), which compares by value.</summary>
        Private Function BocVal(ByVal sql As String) As String
            Dim viTri As Integer = 0
            Do
                Dim dau As Boolean() = TrongChuoi(sql)
                Dim m As Match = Regex.Match(sql.Substring(viTri), "\bval\s*\(", RegexOptions.IgnoreCase)
                If Not m.Success Then Return sql
                Dim mo As Integer = viTri + m.Index
                If dau(mo) Then viTri = mo + 1 : Continue Do
                Dim dong As Integer = DongNgoac(sql, dau, mo + m.Length - 1)
                If dong < 0 Then Return sql
                ' Example: VAL(x) > '10' becomes CAST(VAL(x) AS DOUBLE) > '10'. SQLite ranks any
                ' number below any text, but the cast's REAL affinity turns '10' into 10 first.
                ' Setting viTri to dong + 6 resumes the search past the closing bracket, which
                ' CAST( has shifted five places.
                sql = sql.Substring(0, mo) & "CAST(" & sql.Substring(mo, dong - mo + 1) & " AS DOUBLE)" & sql.Substring(dong + 1)
                viTri = dong + 6
            Loop
        End Function
    End Module

    ''' <summary>Jet's VAL: VB's Val of the text.</summary>
    <SqliteFunction(Name:="VAL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetVal
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Val(Convert.ToString(args(0), Globalization.CultureInfo.InvariantCulture))
        End Function
    End Class

    ''' <summary>Jet's Mid: VB's Mid, with or without the length.</summary>
    <SqliteFunction(Name:="MID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMid
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Dim chuoi As String = Convert.ToString(args(0), Globalization.CultureInfo.InvariantCulture)
            If args.Length < 3 Then Return Mid(chuoi, CInt(args(1)))
            Return Mid(chuoi, CInt(args(1)), CInt(args(2)))
        End Function
    End Class

    ''' <summary>Jet's Str: VB's Str, with a leading space for a positive number.</summary>
    <SqliteFunction(Name:="STR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetStr
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Str(args(0))
        End Function
    End Class
End Namespace
