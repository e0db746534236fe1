' Lets the user pick an inclusive range of serial numbers and either delete those rows from Table1
' or print them through a Crystal report. The combo box must read "Delete" or "Print" for the
' matching button to act. Both actions reuse the shared connection held by Module1, open it with
' Module1's connection string when it is closed, and close it and this form after success. Key
' handlers filter what the two range boxes accept and turn Enter into Tab. Closing the form closes
' the shared connection and disposes the form.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class RecordsSelection1
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try

            ' Both bounds are required. Later they are parsed with CDbl, so text that is not a
            ' number throws there and the inner catch reports it.
            If TxtFirstSNo.Text = "" Or txtLastSNo.Text = "" Then
                MessageBox.Show("Please Enter First SNo and Last SNo", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            ElseIf CBFormState.Text = "Delete" Then
                Dim res As DialogResult
                res = MessageBox.Show("Do you want to delete Records? ", "Response", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If res = Windows.Forms.DialogResult.Yes Then
                    Dim cn As OleDbConnection
                    Try
                        ' cn only aliases the shared connection, so setting it to Nothing below
                        ' neither closes nor releases Module1.OleCn.
                        cn = Module1.OleCn
                        If cn.State <> ConnectionState.Open Then
                            cn.ConnectionString = Module1.StrConnection
                            cn.Open()

                        End If
                        cn = Nothing
                    Catch ex As Exception
                        ' A failed open is reported here, but execution still continues into the
                        ' delete block, which then reports its own error.
                        MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                    Try
                        ' The rows are fetched before deleting only so they can be counted for the
                        ' success message. BETWEEN is inclusive, so 5 and 9 select serials 5
                        ' through 9. OleDb binds ? placeholders by position, so the order of
                        ' AddWithValue calls matters, not the @ names.
                        Dim oleDa As New OleDbDataAdapter("select * from Table1 where [SerialNo] between ? and ?", Module1.OleCn)
                        oleDa.SelectCommand.Parameters.AddWithValue("@FirstSNo", CDbl(TxtFirstSNo.Text))
                        oleDa.SelectCommand.Parameters.AddWithValue("@LastSNo", CDbl(txtLastSNo.Text))
                        Dim oleds As New DataSet()

                        oleDa.Fill(oleds, "table1")
                        Dim Sql As String = "Delete From Table1 where [SerialNo] between ? and ?"
                        Dim Cmd As New OleDb.OleDbCommand(Sql, Module1.OleCn)
                        Cmd.Parameters.AddWithValue("@FirstSNo", CDbl(TxtFirstSNo.Text))
                        Cmd.Parameters.AddWithValue("@LastSNo", CDbl(txtLastSNo.Text))
                        ' ExecuteNonQuery returns the number of affected rows, and zero means no
                        ' serial fell in the range. The count shown comes from the prefetched
                        ' DataSet through BindingContext, not from this return value.
                        If Cmd.ExecuteNonQuery <> 0 Then
                            MsgBox("( " & BindingContext(oleds, "Table1").Count & " ) Records Deleted Successfully", MsgBoxStyle.Information, "Records Deleted")
                            Module1.OleCn.Close()
                            ' PerformClick runs MainFrm's refresh handler before this form closes.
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


                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only characters listed in NotAllowed are blocked; digits and any unlisted character reach
    ''' the box. Because '.' is listed, a decimal point cannot be typed even though the value is
    ''' read with CDbl.
    ''' </summary>
    Private Sub TxtFirstSNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFirstSNo.KeyPress
        Dim NotAllowed As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-+={[}]:;'.><?|/\.!"
        ' Backspace must always pass so entries can be corrected.
        If e.KeyChar <> ControlChars.Back Then
            If NotAllowed.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same filter as the first box, with Backspace exempt.
    ''' </summary>
    Private Sub txtLastSNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLastSNo.KeyPress
        Dim NotAllowed As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-+={[}]:;'.><?|/\.!"
        If e.KeyChar <> ControlChars.Back Then
            If NotAllowed.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If

        End If
    End Sub

    Private Sub RecordsSelection1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing the form closes the shared connection; errors from closing or disposing are
            ' ignored.
            Module1.OleCn.Close()
            Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click

        If TxtFirstSNo.Text = "" Or txtLastSNo.Text = "" Then
            MessageBox.Show("Please Enter First SNo and Last SNo", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        Else

            ' The wait cursor is set before the mode check, so each later branch resets it: the
            ' non-Print branch, the catch and the success path.
            Me.Cursor = Cursors.WaitCursor


            If CBFormState.Text = "Print" Then

                '--------------- Create report instance.
                Dim rpt As New ReportDocument()

                Dim tables As CrystalDecisions.CrystalReports.Engine.Tables
                Dim table As CrystalDecisions.CrystalReports.Engine.Table
                Dim tableLogonInfo As New TableLogOnInfo
                Dim myConnectionInfo As New CrystalDecisions.Shared.ConnectionInfo


                Dim cn As OleDbConnection


                Try
                    cn = Module1.OleCn
                    If cn.State <> ConnectionState.Open Then
                        cn.ConnectionString = Module1.StrConnection
                        cn.Open()
                    End If
                    cn = Nothing
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
                Try
                    '--------------- Import the report.
                    rpt.Load((My.Application.Info.DirectoryPath) & "\Reports\" & "Report1.rpt")
                    With myConnectionInfo

                        ' Server and database both name the same Access file under BackUp, with
                        ' empty credentials.
                        .ServerName = Application.StartupPath & "\BackUp\" & "Printmaker11.Accdb"
                        .DatabaseName = Application.StartupPath & "\BackUp\" & "Printmaker11.Accdb"


                        .UserID = ""
                        .Password = ""
                    End With

                    tables = rpt.Database.Tables

                    ' Each table's logon info is read, given the shared connection info, and
                    ' reapplied, so every table in the report is pointed at that file.
                    For Each table In tables
                        tableLogonInfo = table.LogOnInfo

                        tableLogonInfo.ConnectionInfo = myConnectionInfo

                        table.ApplyLogOnInfo(tableLogonInfo)

                    Next

                    '-------------- Dataset
                    Dim Sql As String = "Select SerialNo,CabinNo,Dat,CustomerName,ID_Proof,LoginTime,LogoutTime,Duration,Amount,Particular from Table1 " & _
                                        "where SerialNo between ? and ? Order by SerialNo"
                    ' Same positional binding as the delete query; the rows are sorted by SerialNo
                    ' for the report.
                    Dim Cmd As New OleDb.OleDbCommand(Sql, Module1.OleCn)
                    Cmd.Parameters.AddWithValue("@FirstSNo", CDbl(TxtFirstSNo.Text))
                    Cmd.Parameters.AddWithValue("@LastSNo", CDbl(txtLastSNo.Text))
                    Dim da As New OleDbDataAdapter(Cmd)
                    Dim ds As New DataSet
                    da.Fill(ds, "Table1")
                    ' The filled DataSet, with its table named Table1, becomes the report's data
                    ' source.
                    rpt.SetDataSource(ds)

                    Reports.CrystalReportViewer1.ReportSource = rpt

                    ' The viewer form's group box and buttons are hidden, leaving only the report
                    ' on screen.
                    Reports.GroupBox1.Visible = False
                    Reports.cmdPrint.Visible = False
                    Reports.cmdRefresh.Visible = False
                    Reports.cmdExit.Visible = False

                    Reports.Show()
                    ' The connection can close here because the report already holds the filled
                    ' DataSet.
                    Module1.OleCn.Close()
                    Me.Cursor = Cursors.Default

                    Me.Close()
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Report Error...")
                End Try
            Else
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    Private Sub RecordsSelection1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' When this handler runs, any key pressed with Ctrl held has its KeyPress suppressed, so
        ' Ctrl+V never delivers text to the boxes.
        e.SuppressKeyPress = e.Control
        ' Enter sends Tab, moving focus to the next control.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub
End Class
