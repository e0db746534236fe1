Imports System.Data.OleDb
Module Module1
    ''' <summary>
    ''' The one connection that the forms open, close and share.
    ''' </summary>
    Public OleCn As New OleDbConnection
    Public OleDa As New OleDbDataAdapter
    Public DtaSet As New DataSet

    ''' <summary>
    ''' The Access file BackUp\Printmaker11.Accdb beside the program.
    ''' </summary>
    Public Function StrConnection() As String
        Return "Provider=Microsoft.Ace.oledb.12.0; Data Source=" + My.Application.Info.DirectoryPath + "\BackUp\Printmaker11.Accdb;Persist Security Info=False"
    End Function

    ''' <summary>
    ''' Binds the grid to Table1 of DtaSet through its form's binding context, so that moving
    ''' BindingContext(DtaSet, "Table1").Position moves the grid's row. Column 0 is SerialNo.
    ''' </summary>
    Public Sub GridView(ByVal grid As DataGridView)
        grid.DataSource = DtaSet
        grid.DataMember = "Table1"
    End Sub

    ''' <summary>
    ''' The marking layout: a check box column with an empty header first, then Table1's columns.
    ''' </summary>
    Public Sub MarkingGridView(ByVal grid As DataGridView)
        grid.Columns.Add(New DataGridViewCheckBoxColumn)
        GridView(grid)
    End Sub
End Module
