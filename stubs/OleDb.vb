' Stand-in for the Access engine and its ACE OLE DB provider (Microsoft.ACE.OLEDB.12.0), a
' Windows-only host that can't be had here; Mono's own System.Data.OleDb is not implemented.
' Compiled into PrideFen.exe, these classes take the place of System.Data's with no change to any
' caller, and only the members that the program calls are here. SQLite does the work, through
' Mono.Data.Sqlite, with Access's behaviour where the program relies on it: parameters bind by
' position whatever their names, Yes and No are literals, and the dd/MM/yyyy text of the date
' column compares as a date (the collation DMY that the schema file declares).
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarChar = 200
    End Enum

    Public Class OleDbConnection
        Private db As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(DayMonthYear))
        End Sub

        Public Property ConnectionString As String = ""

        Public ReadOnly Property State As ConnectionState
            Get
                If db Is Nothing Then Return ConnectionState.Closed
                Return db.State
            End Get
        End Property

        ''' <summary>
        ''' Opens the file named in Data Source. A file that does not exist yet is created from the
        ''' schema file of the same name beside it (Printmaker11.Accdb from Printmaker11.sql).
        ''' </summary>
        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim file As String = DataSource().Replace("\", "/")
            Dim schema As String = Path.ChangeExtension(file, ".sql")
            Dim create As Boolean = Not IO.File.Exists(file)
            If create AndAlso Not IO.File.Exists(schema) Then Throw New FileNotFoundException("Could not find file '" & file & "'.", file)
            db = New SqliteConnection("Data Source=" & file)
            db.Open()
            If create Then
                Using cmd As New SqliteCommand(IO.File.ReadAllText(schema), db)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If db IsNot Nothing Then db.Dispose()
            db = Nothing
        End Sub

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If db Is Nothing Then Throw New InvalidOperationException("The connection's current state is closed.")
                Return db
            End Get
        End Property

        Private Function DataSource() As String
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then Return pair(1).Trim()
            Next
            Throw New ArgumentException("The connection string names no Data Source.")
        End Function
    End Class

    ''' <summary>
    ''' Compares dd/MM/yyyy text as dates; text that is not such a date compares as text.
    ''' </summary>
    <SqliteFunction(Name:="DMY", FuncType:=FunctionType.Collation)> _
    Friend Class DayMonthYear
        Inherits SqliteFunction

        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Dim date1, date2 As Date
            If Date.TryParseExact(param1, "dd/MM/yyyy", CultureInfo.CurrentCulture, DateTimeStyles.None, date1) AndAlso _
               Date.TryParseExact(param2, "dd/MM/yyyy", CultureInfo.CurrentCulture, DateTimeStyles.None, date2) Then
                Return date1.CompareTo(date2)
            End If
            Return String.CompareOrdinal(param1, param2)
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' Returns the number of rows that the statement changed.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim rows As New DataTable
            Using adapter As New SqliteDataAdapter(ToSqlite())
                adapter.Fill(rows)
            End Using
            Return New OleDbDataReader(rows)
        End Function

        ''' <summary>
        ''' The statement as SQLite takes it: every @Name becomes ?, so that the parameters bind in
        ''' the order they were added, and Yes and No become 1 and 0. Quoted text and [names] stay.
        ''' A Date value is bound as the date column's dd/MM/yyyy text.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim sql As String = Regex.Replace(CommandText, "('[^']*'|\[[^\]]*\])|@\w+|\b(Yes|No)\b", AddressOf Translate, RegexOptions.IgnoreCase)
            Dim cmd As New SqliteCommand(sql, Connection.Sqlite)
            For Each param As OleDbParameter In Parameters
                Dim value As Object = param.Value
                If param.Size > 0 AndAlso TypeOf value Is String AndAlso CStr(value).Length > param.Size Then value = CStr(value).Substring(0, param.Size)
                If TypeOf value Is Date Then value = CDate(value).ToString("dd/MM/yyyy", CultureInfo.CurrentCulture)
                cmd.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return cmd
        End Function

        Private Shared Function Translate(ByVal token As Match) As String
            If token.Groups(1).Success Then Return token.Value
            If token.Value.StartsWith("@") Then Return "?"
            Return If(token.Value.Equals("Yes", StringComparison.OrdinalIgnoreCase), "1", "0")
        End Function
    End Class

    ''' <summary>
    ''' The rows of a query, read in full when the command ran.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly rows As DataTableReader

        Friend Sub New(ByVal table As DataTable)
            rows = table.CreateDataReader()
        End Sub

        Public Function Read() As Boolean
            Return rows.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return rows(ordinal)
            End Get
        End Property

        Public Sub Close()
            rows.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        ''' <summary>
        ''' Adds the rows to the named table of the data set. As in ADO.NET, a closed connection is
        ''' opened for the fill and closed again after it.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State <> ConnectionState.Open
            If wasClosed Then connection.Open()
            Try
                Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
        Public Property Size As Integer

        ''' <summary>
        ''' The second argument is the parameter's first value, whatever its type.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            Me.Size = size
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Dim param As New OleDbParameter(parameterName, oleDbType, 0)
            Add(param)
            Return param
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim param As New OleDbParameter(parameterName, value)
            Add(param)
            Return param
        End Function
    End Class

    ''' <summary>
    ''' Only constructed by the program; it asks nothing of it.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Public Sub New(ByVal adapter As OleDbDataAdapter)
        End Sub
    End Class
End Namespace
