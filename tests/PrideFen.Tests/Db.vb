''' <summary>
''' Table1 of the tests' own database, which the program creates beside the tests (never the
''' user's), reached through the program's connection string and its OLE DB classes. Those share
''' their names with System.Data's, so they are named here by the program's assembly.
''' </summary>
Friend Module Db
    Private ReadOnly Program As Reflection.Assembly = GetType(Global.PrideFen.Module1).Assembly

    Public Sub Clear()
        Global.PrideFen.Module1.OleCn.Close()
        Execute("Delete from Table1")
    End Sub

    ''' <summary>
    ''' A row as check-in and check-out leave it.
    ''' </summary>
    Public Sub Add(ByVal serial As Integer, ByVal dat As String, ByVal name As String, Optional ByVal cabin As String = "1", Optional ByVal amount As String = "")
        Execute("insert into Table1 (SerialNo,CabinNo,Dat,CustomerName,ID_Proof,LoginTime,LogoutTime,Duration,Amount,Particular) values (?,?,?,?,'',?,?,?,?,'')", serial, cabin, dat, name, "10:00:00", "11:00:00", "01:00:00", amount)
    End Sub

    ''' <summary>
    ''' Marks a row as a click in the marking layout does.
    ''' </summary>
    Public Sub Mark(ByVal serial As Integer)
        Execute("Update Table1 set RecSelection = Yes where SerialNo = ?", serial)
    End Sub

    Public Function Rows(ByVal sql As String) As DataTable
        Dim result As New DataSet
        Dim connection As Object = Open()
        Try
            Dim adapter As Object = Activator.CreateInstance(Program.GetType("System.Data.OleDb.OleDbDataAdapter"), sql, connection)
            adapter.Fill(result, "Table1")
        Finally
            connection.Close()
        End Try
        Return result.Tables("Table1")
    End Function

    Public Function Serials() As String()
        Return Rows("select SerialNo from Table1 order by SerialNo").Rows.Cast(Of DataRow).Select(Function(row) row(0).ToString()).ToArray()
    End Function

    ''' <summary>
    ''' The fields of one row, as text.
    ''' </summary>
    Public Function Row(ByVal serial As Integer, ByVal columns As String) As String()
        Return Rows("select " & columns & " from Table1 where SerialNo = " & serial).Rows(0).ItemArray.Select(Function(value) value.ToString()).ToArray()
    End Function

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim connection As Object = Open()
        Try
            Dim cmd As Object = Activator.CreateInstance(Program.GetType("System.Data.OleDb.OleDbCommand"), sql, connection)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            cmd.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub

    Private Function Open() As Object
        Dim connection As Object = Activator.CreateInstance(Program.GetType("System.Data.OleDb.OleDbConnection"))
        connection.ConnectionString = Global.PrideFen.Module1.StrConnection()
        connection.Open()
        Return connection
    End Function
End Module
