Imports CrystalDecisions.Windows.Forms

''' <summary>
''' Printing from the records window: the Reports window shows the rows that would be printed.
''' </summary>
Public Class ReportsTests
    Private Shared Function Shown() As String()
        ' Ui.Column reads the viewer as a DataGridView, top to bottom, so the result keeps the
        ' order the viewer holds.
        Return Ui.Column(Ui.Forms.Reports.CrystalReportViewer1, "SerialNo")
    End Function

    <Fact>
    Public Sub PrintSelectedShowsTheSelectedRowOnly()
        Ui.Run(Sub()
                   ' Serial 2 is the row OpenOnFourRows selects. For a selected print, the Reports
                   ' window keeps GroupBox1 hidden.
                   Dim main = RecordsTests.OpenOnFourRows()
                   main.SelectedToolStripMenuItemPrint.PerformClick()
                   Assert.True(Ui.Forms.Reports.Visible)
                   Assert.Equal({"2"}, Shown())
                   Assert.False(Ui.Forms.Reports.GroupBox1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintOneSNoOrOneDateToAnotherShowsTheRangeInSerialOrder()
        Ui.Run(Sub()
                   Dim main = RecordsTests.OpenOnFourRows()
                   ' The empty boxes first raise the Attention box, which the Ok step closes. Then
                   ' 2 to 4 shows serials 2, 3 and 4, with both ends included.
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim range As Global.PrideFen.RecordsSelection1 = window
                                                    range.cmdPrint.PerformClick()
                                                    range.TxtFirstSNo.Text = "2"
                                                    range.txtLastSNo.Text = "4"
                                                    range.cmdPrint.PerformClick()
                                                End Sub, Dialogs.Ok)
                       main.OneSNoToAnotherSNoToolStripMenuItem1.PerformClick()
                       Assert.Equal({"RecordsSelection1", "Attention: Please Enter First SNo and Last SNo"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"2", "3", "4"}, Shown())
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim range As Global.PrideFen.RecordsSelection2 = window
                                                    ' Compared as dates, 1/12/2026 to 31/1/2027 takes
                                                    ' serials 1, 2 and 4; as text, 30/11/2026 would also
                                                    ' fall in range. The rows show as 1, 2, 4, in serial
                                                    ' order rather than date order 1, 4, 2.
                                                    range.txtFirstDate.Value = New Date(2026, 12, 1)
                                                    range.TxtLastDate.Value = New Date(2027, 1, 31)
                                                    range.cmdPrint.PerformClick()
                                                End Sub)
                       main.OneDateToAnotherDateToolStripMenuItem1.PerformClick()
                       Assert.Equal({"RecordsSelection2"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"1", "2", "4"}, Shown())
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintMultipleShowsTheMarkedRows()
        Ui.Run(Sub()
                   Dim main = RecordsTests.OpenOnFourRows()
                   ' The first Multiple click enters marking, the cell clicks mark serials 4 and
                   ' 1, and the second Multiple click prints them in serial order.
                   main.MultipleToolStripMenuItemPrint.PerformClick()
                   Ui.ClickCell(main.PrintmakerGridView, 0, 3)
                   Ui.ClickCell(main.PrintmakerGridView, 0, 0)
                   main.MultipleToolStripMenuItemPrint.PerformClick()
                   Assert.Equal({"1", "4"}, Shown())
                   ' Printing the marked rows leaves Table1 untouched.
                   Assert.Equal({"1", "2", "3", "4"}, Db.Serials())
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintAllShowsEveryRowWithWorkingButtons()
        Ui.Run(Sub()
                   Dim main = RecordsTests.OpenOnFourRows()
                   ' Unlike Print Selected, Print All shows GroupBox1 with its print, refresh and
                   ' exit buttons.
                   main.AllToolStripMenuItem.PerformClick()
                   Dim reports = Ui.Forms.Reports
                   Assert.Equal({"1", "2", "3", "4"}, Shown())
                   Assert.True(reports.GroupBox1.Visible AndAlso reports.cmdPrint.Visible AndAlso reports.cmdRefresh.Visible AndAlso reports.cmdExit.Visible)
                   ' The count is taken first, so the check holds whatever was printed before.
                   Dim printed As Integer = ReportPrinter.Printed.Count
                   reports.cmdPrint.PerformClick()
                   Assert.Equal(printed + 1, ReportPrinter.Printed.Count)
                   Assert.Equal({"1", "2", "3", "4"}, ReportPrinter.Printed.Last().Rows.Cast(Of DataRow).Select(Function(row) row("SerialNo").ToString()))
                   ' With the viewer's source cleared, seeing four rows again proves that
                   ' cmdRefresh reloads them.
                   reports.CrystalReportViewer1.DataSource = Nothing
                   reports.cmdRefresh.PerformClick()
                   Assert.Equal({"1", "2", "3", "4"}, Shown())
                   ' Exit must dispose the window, not only hide it.
                   reports.cmdExit.PerformClick()
                   Assert.True(reports.IsDisposed)
               End Sub)
    End Sub
End Class
