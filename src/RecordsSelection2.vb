' Lets the user pick a date range and either delete the Table1 rows whose Dat falls in it or print
' them through a Crystal report. Both actions reopen the shared OleCn connection if it is closed,
' then run parameterised queries that bind the two pickers' dates first-then-last. Each action
' closes OleCn when it finishes, and closing the form closes it again and disposes the form. After
' a delete the main form's refresh button is clicked so it reloads. Printing fills a DataSet and
' hands the report to the Reports form.
Imports System.Data.OleDb
Public Class RecordsSelection2
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        ' Any exception that escapes the inner handlers ends up in this outer Catch, which
        ' discards it with no message.
        Try
            ' Only the pickers' Text is checked here, while the queries below use their Value.
            If txtFirstDate.Text = "" Or TxtLastDate.Text = "" Then
                MessageBox.Show("Please Enter First Date and Last Date", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

                Dim MyStr As String
                Dim DBResponse As DialogResult
                Dim CMD As OleDbCommand
                Dim AD As OleDbDataAdapter
                Dim Ds As DataSet

                ' The user must confirm before the database is touched, and answering No leaves
                ' the form open with nothing changed.
                DBResponse = MessageBox.Show("Do you want to delete Records? ", "Response", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If DBResponse = Windows.Forms.DialogResult.Yes Then
                    Dim cn As OleDbConnection
                    Try
                        ' cn is only a local alias for OleCn, so setting it to Nothing leaves
                        ' OleCn open for the queries below. If opening fails, the error is shown
                        ' and the code still goes on to the next Try.
                        cn = OleCn
                        If cn.State <> ConnectionState.Open Then
                            cn.ConnectionString = StrConnection()
                            cn.Open()
                        End If
                        cn = Nothing
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                    Try
                        AD = New OleDbDataAdapter("select * from Table1 where [Dat] between  ? and ?", OleCn)
                        ' OLE DB ignores parameter names and binds by position, so these must be
                        ' added in the same order as the ? marks. The values are the pickers'
                        ' dates as Date values, so they compare as dates.
                        AD.SelectCommand.Parameters.AddWithValue("@FirstDate", txtFirstDate.Value.Date)
                        AD.SelectCommand.Parameters.AddWithValue("@LastDate", TxtLastDate.Value.Date)
                        Ds = New DataSet
                        ' The matching rows are read before the delete only so they can be counted
                        ' for the success message.
                        AD.Fill(Ds, "table1")
                        MyStr = "Delete From Table1 where [Dat] between ? and ?"
                        CMD = New OleDbCommand(MyStr, OleCn)
                        CMD.Parameters.AddWithValue("@FirstDate", txtFirstDate.Value.Date)
                        CMD.Parameters.AddWithValue("@LastDate", TxtLastDate.Value.Date)
                        ' ExecuteNonQuery returns the number of rows affected, and any nonzero
                        ' count converts to True. A range that matched nothing returns 0 and
                        ' reaches the failure branch.
                        If CMD.ExecuteNonQuery() Then

                            ' The count comes from the DataSet filled before the delete, so if 12
                            ' rows were read the message reads "( 12 ) Records Deleted
                            ' Successfully".
                            MsgBox("( " & BindingContext(Ds, "Table1").Count & " ) Records Deleted Successfully", MsgBoxStyle.Information, "Records Deleted")
                            OleCn.Close()
                            ' The main form is refreshed before this form closes, so it no longer
                            ' lists the deleted rows.
                            MainFrm.cmdRefresh.PerformClick()
                            Me.Close()
                        Else
                            MsgBox("Records Deletion Failed ", MsgBoxStyle.Critical, "Deletion Failed")
                            Exit Sub
                        End If

                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Deletion Error")
                        Exit Sub
                    End Try
                End If

            End If
        Catch ex As Exception

        End Try



    End Sub

    ''' <summary>
    ''' Every Me.Close() call above lands here, so OleCn is closed once more and the form is
    ''' disposed.
    ''' </summary>
    Private Sub RecordsSelection2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            OleCn.Close()
            Me.Dispose()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' CBFormState is hidden, so its text must be set to "Print" before this click. Any other
        ' value only restores the cursor.
        If CBFormState.Text = "Print" Then

            Dim Report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim TableLogOnInfo As New CrystalDecisions.Shared.TableLogOnInfo
            Dim ConnectionInfo As New CrystalDecisions.Shared.ConnectionInfo
            Dim CrTable As CrystalDecisions.CrystalReports.Engine.Table
            Dim Tables As CrystalDecisions.CrystalReports.Engine.Tables
            Dim MyCmd As OleDbCommand, MyAd As OleDbDataAdapter, Ds As DataSet
            Dim Sqlstr As String
            Try
                Dim cn As OleDbConnection
                Try
                    cn = OleCn
                    If cn.State <> ConnectionState.Open Then
                        cn.ConnectionString = StrConnection()
                        cn.Open()
                    End If
                    cn = Nothing
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
                ' The report file is looked up in the Reports folder under the application
                ' directory.
                Report.Load(My.Application.Info.DirectoryPath & "\Reports\Report1.rpt")
                With ConnectionInfo
                    .ServerName = Application.StartupPath & "\BackUp\Printmaker11.Accdb"
                    .DatabaseName = Application.StartupPath & "\BackUp\Printmaker11.Accdb"
                    .UserID = ""
                    .Password = ""
                End With
                Tables = Report.Database.Tables

                ' The same connection info is applied to each table in the report, so all of them
                ' point at the database in the BackUp folder.
                For Each CrTable In Tables
                    TableLogOnInfo = CrTable.LogOnInfo
                    TableLogOnInfo.ConnectionInfo = ConnectionInfo
                    CrTable.ApplyLogOnInfo(TableLogOnInfo)
                Next

                ' The date range matches the delete query, and ordering by SerialNo sets the row
                ' order shown in the report.
                Sqlstr = "Select SerialNo,CabinNo,Dat,CustomerName,ID_Proof,LoginTime,LogoutTime,Duration,Amount,Particular from Table1 where Dat between ? and ? Order by SerialNo "
                MyCmd = New OleDbCommand(Sqlstr, OleCn)
                MyCmd.Parameters.AddWithValue("@FirstDate", txtFirstDate.Value.Date)
                MyCmd.Parameters.AddWithValue("@LastDate", TxtLastDate.Value.Date)
                MyAd = New OleDbDataAdapter(MyCmd)
                Ds = New DataSet
                ' The DataSet table is named Table1, and SetDataSource below passes it to the
                ' report.
                MyAd.Fill(Ds, "Table1")

                Report.SetDataSource(Ds)
                Reports.CrystalReportViewer1.ReportSource = Report
                ' The viewer form's own buttons and group box are hidden, so it opens as a bare
                ' preview of this report.
                Reports.GroupBox1.Visible = False
                Reports.cmdPrint.Visible = False
                Reports.cmdRefresh.Visible = False
                Reports.cmdExit.Visible = False
                Reports.Show()
                OleCn.Close()
                Me.Cursor = Cursors.Default
                Me.Close()

            Catch ex As Exception
                ' On error the cursor is restored and this form stays open, so the user can try
                ' again.
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Report Error...")
            End Try

        Else
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub RecordsSelection2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any key pressed with Ctrl held is suppressed, and Enter is turned into Tab so focus
        ' moves to the next control.
        e.SuppressKeyPress = e.Control

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub
End Class
