' Stand-in for Crystal Reports, its report engine and its Windows Forms viewer: a Windows report
' renderer that can't be had here. The renderer is not rebuilt. The report file is not read, and
' the viewer shows the rows of the report's data source table Table1 in a read-only grid, so that
' what would be printed can be seen. Printing hands those rows to ReportPrinter, a plain stand-in
' for the printer. Only the members that the program calls are here.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Public Property FileName As String
        Public ReadOnly Property Database As New Database
        Friend Property DataSource As DataSet

        Public Sub Load(ByVal filename As String)
            Me.FileName = filename
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

    Public Class Database
        ''' <summary>
        ''' The tables that the report file defines. The stand-in reads no report file, so there are
        ''' none.
        ''' </summary>
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits ObjectModel.Collection(Of Table)
    End Class

    Public Class Table
        Public Property LogOnInfo As New [Shared].TableLogOnInfo

        Public Sub ApplyLogOnInfo(ByVal logOnInfo As [Shared].TableLogOnInfo)
            Me.LogOnInfo = logOnInfo
        End Sub
    End Class
End Namespace

Namespace Global.CrystalDecisions.[Shared]

    Public Class ConnectionInfo
        Public Property ServerName As String
        Public Property DatabaseName As String
        Public Property UserID As String
        Public Property Password As String
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits DataGridView

        Private report As Object

        Public Sub New()
            Me.ReadOnly = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
        End Sub

        Public Property ReportSource As Object
            Get
                Return report
            End Get
            Set(ByVal value As Object)
                report = value
                RefreshReport()
            End Set
        End Property

        Public Sub RefreshReport()
            DataSource = ReportRows()
        End Sub

        Public Sub PrintReport()
            ReportPrinter.Print(ReportRows())
        End Sub

        Private Function ReportRows() As DataTable
            Dim document As CrystalReports.Engine.ReportDocument = TryCast(report, CrystalReports.Engine.ReportDocument)
            If document Is Nothing OrElse document.DataSource Is Nothing Then Return Nothing
            Return document.DataSource.Tables("Table1")
        End Function
    End Class

    ''' <summary>
    ''' Stand-in for the printer, a device: it keeps a copy of each set of rows it is given.
    ''' </summary>
    Public NotInheritable Class ReportPrinter
        Public Shared ReadOnly Property Printed As New List(Of DataTable)

        Public Shared Sub Print(ByVal rows As DataTable)
            Printed.Add(rows.Copy())
        End Sub
    End Class
End Namespace
