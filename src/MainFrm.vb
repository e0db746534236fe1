' Main window of a record browser over the Table1 database table. It loads every row into the
' shared DtaSet ordered by SerialNo and shows them in PrintmakerGridView. Navigation recomputes
' the First/Previous/Next/Last buttons and the record label from the binding position. Single
' records are edited, deleted or printed by the serial number in the first selected cell, and
' ranges go to the RecordsSelection1 and RecordsSelection2 dialogs. Multiple delete and print are
' a two-click mode held in the menu captions: the first click clears every RecSelection flag and
' reloads the grid in a marking layout, grid clicks write Yes or No to RecSelection, and the
' second click deletes or prints the flagged rows. Each database handler opens the shared OleCn
' only when it is not already open and closes it when it is done.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class MainFrm
    Dim Dst As Object = New DataSet ' Dataset to contain the results of Select statement
    Dim con As OleDb.OleDbConnection = New OleDb.OleDbConnection()

    ''' <summary>
    ''' Closes the shared connection before the form goes away; any error from closing or disposing
    ''' is swallowed, so closing goes ahead regardless.
    ''' </summary>
    Private Sub MainFrm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            OleCn.Close()
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' While Ctrl is held, the key press for every key is suppressed. Enter is turned into Tab so
    ''' that data entry moves on to the next control.
    ''' </summary>
    Private Sub MainFrm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        e.SuppressKeyPress = e.Control
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    ''' <summary>
    ''' Fills Table1 in DtaSet from the database and binds the grid. The load runs only when OleCn
    ''' is found closed; if it is already open, nothing is loaded and the Finally still closes it. A
    ''' failure shows its message and leaves the grid as it was.
    ''' </summary>
    Private Sub MainFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before any data is loaded, so it only acts on rows the grid already has at this
        ' point.
        If Me.PrintmakerGridView.Rows.Count > 0 Then
            Me.PrintmakerGridView.Rows.Item(0).Selected = True
        End If
        Try

            With OleCn
                If .State <> ConnectionState.Open Then

                    .ConnectionString = StrConnection()
                    .Open()

                    With OleDa
                        .SelectCommand = New OleDbCommand
                        .SelectCommand.CommandText = "SELECT * FROM Table1 order by SerialNo"
                        .SelectCommand.Connection = OleCn
                        ' The command builder attaches itself to OleDa, so the adapter can derive
                        ' insert, update and delete commands from this select; no further
                        ' reference to it is needed.
                        Dim cb As New OleDbCommandBuilder(OleDa)
                        ' Clearing first keeps a reload from adding the rows a second time to the
                        ' existing Table1 table.
                        DtaSet.Clear()
                        .Fill(DtaSet, "Table1")

                        ' GridView lays the grid out on DtaSet. Navigation must follow it so the
                        ' buttons and label match the new row count.
                        GridView(PrintmakerGridView)
                        Navigation()
                    End With
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error...")
        Finally
            OleCn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sets the four navigation buttons and the record label from the CurrencyManager that the form
    ''' keeps for Table1 in DtaSet, the same one the grid moves. Example: with 5 rows at position 2,
    ''' all four buttons are enabled and the label reads 3 of 5. With no rows, Position is -1 and
    ''' Count - 1 is also -1, so First and Previous stay enabled, Next and Last are disabled, and
    ''' the label reads 0 of 0. Errors are ignored.
    ''' </summary>
    Private Sub Navigation()
        Try
            If Me.BindingContext.Item(DtaSet, "Table1").Position = 0 Then
                Me.cmdFirst.Enabled = False
                Me.cmdPrevious.Enabled = False
            Else
                Me.cmdFirst.Enabled = True
                Me.cmdPrevious.Enabled = True
            End If
            ' With a single row, position 0 equals Count - 1, so all four buttons end up disabled.
            If Me.BindingContext.Item(DtaSet, "Table1").Position = Me.BindingContext.Item(DtaSet, "Table1").Count - 1 Then
                Me.cmdLast.Enabled = False
                Me.cmdNext.Enabled = False
            Else
                Me.cmdLast.Enabled = True
                Me.cmdNext.Enabled = True
            End If
            Me.LblRecord.Text = CStr(Me.BindingContext.Item(DtaSet, "Table1").Position + 1) _
                & " of " & Me.BindingContext.Item(DtaSet, "Table1").Count
            ' Focus returns to the grid so that keyboard movement carries on there after a button
            ' click.
            Me.PrintmakerGridView.Focus()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' FrmFilter is shown modally, and nothing is read back from it here.
    ''' </summary>
    Private Sub cmdFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFind.Click
        Try

            Dim frmFilter As New FrmFilter
            frmFilter.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Toggles the mark in the clicked checkbox cell and writes it to RecSelection for that row's
    ''' SerialNo, which is read from column 1. The database then holds the marks that the multiple
    ''' delete and print steps act on.
    ''' </summary>
    Private Sub PrintmakerGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PrintmakerGridView.CellClick

        ' Marking applies only when the first column has an empty header. With any other layout,
        ' clicks are ignored here, as are clicks on the header row (row index -1).
        If PrintmakerGridView.Columns.Item(0).HeaderText = "" Then
            If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
                ' The first selected cell holds the mark being toggled. The update below reads the
                ' new state back from that same cell.
                If Me.PrintmakerGridView.SelectedCells.Item(0).Value = False Then
                    Me.PrintmakerGridView.SelectedCells.Item(0).Value = True
                Else
                    Me.PrintmakerGridView.SelectedCells.Item(0).Value = False
                End If


                Dim Idno As Integer
                Dim strCheck As String
                Dim objCheck As OleDbCommand
                ' Reuses an open connection or opens a new one. A failed open is reported and the
                ' handler carries on.
                Try
                    With OleCn
                        If .State <> ConnectionState.Open Then
                            .ConnectionString = StrConnection()
                            .Open()
                        End If
                    End With

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                ' Idno is the SerialNo from column 1 of the clicked row, and CInt throws unless
                ' that text converts to an Integer, so only a number reaches the SQL text.
                ' Example: marking the row with serial 17 runs Update Table1 set RecSelection =
                ' Yes where SerialNo = 17.
                If Me.PrintmakerGridView.SelectedCells.Item(0).Value = True Then
                    Idno = CInt(Me.PrintmakerGridView.Item(1, e.RowIndex).Value.ToString())
                    strCheck = "Update Table1 set RecSelection = Yes where SerialNo = " & Idno & " "
                    objCheck = New OleDb.OleDbCommand(strCheck)
                    objCheck.Connection = OleCn
                    objCheck.ExecuteNonQuery()
                    ' Each update closes the connection at once, so the next click opens it again.
                    OleCn.Close()
                ElseIf Me.PrintmakerGridView.SelectedCells.Item(0).Value = False Then
                    Idno = CInt(Me.PrintmakerGridView.Item(1, e.RowIndex).Value.ToString())
                    strCheck = "Update Table1 set RecSelection = No where SerialNo = " & Idno & " "
                    objCheck = New OleDb.OleDbCommand(strCheck)
                    objCheck.Connection = OleCn
                    objCheck.ExecuteNonQuery()
                    OleCn.Close()
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Keeps the buttons and label in step when the user moves through the grid directly.
    ''' </summary>
    Private Sub PrintmakerGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintmakerGridView.SelectionChanged
        Navigation()

    End Sub
    ''' <summary>
    ''' Reloads Table1 in the normal layout and leaves any multiple mode. It restores both Multiple
    ''' captions and enables every menu item that the marking modes disabled. As in Load, nothing is
    ''' reloaded when OleCn is already open.
    ''' </summary>
    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        Try

            With PrintmakerGridView
                ' Unbinding and clearing the columns drops whatever layout the grid had, the
                ' marking one included, before it is rebuilt.
                .DataSource = Nothing
                .Columns.Clear()
            End With

            With OleCn
                If .State <> ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()

                    With OleDa
                        .SelectCommand = New OleDbCommand
                        .SelectCommand.CommandText = "SELECT * FROM table1 order by SerialNo"
                        .SelectCommand.Connection = OleCn
                        Dim cb As New OleDbCommandBuilder(OleDa)
                        DtaSet.Clear()
                        .Fill(DtaSet, "Table1")
                        GridView(Me.PrintmakerGridView)
                        Navigation()
                        PrintmakerGridView.Focus()
                        ' After a reload, the position goes back to the first record.
                        Me.BindingContext.Item(DtaSet, "Table1").Position = 0
                        ' The Multiple handlers test these captions to know their state, so
                        ' resetting them ends the marking mode.
                        Me.MultipleToolStripMenuItemDelete.Text = "Multiple"
                        Me.MultipleToolStripMenuItemPrint.Text = "Multiple"
                        Me.MultipleToolStripMenuItemPrint.Enabled = True
                        Me.MultipleToolStripMenuItemDelete.Enabled = True
                        Me.EditToolStripMenuItem.Enabled = True
                        Me.SelectedToolStripMenuItemDelete.Enabled = True
                        Me.SelectedToolStripMenuItemPrint.Enabled = True
                    End With
                End If
            End With


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error...")
        Finally
            OleCn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Jumps to Count - 1. With no rows that value is -1, and any error is ignored.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        Try
            Me.BindingContext.Item(DtaSet, "Table1").Position = Me.BindingContext.Item(DtaSet, "Table1").Count - 1
            Navigation()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The guard stops at the last row, so the position never passes Count - 1.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Try
            If Me.BindingContext.Item(DtaSet, "Table1").Position <> Me.BindingContext.Item(DtaSet, "Table1").Count - 1 Then
                Me.BindingContext.Item(DtaSet, "Table1").Position += 1
                Navigation()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The guard keeps the position at 0 or above.
    ''' </summary>
    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        Try
            If Me.BindingContext.Item(DtaSet, "Table1").Position <> 0 Then
                Me.BindingContext.Item(DtaSet, "Table1").Position -= 1
                Navigation()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        Try
            Me.BindingContext.Item(DtaSet, "Table1").Position = 0
            Navigation()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosing, which closes the connection again and disposes the
    ''' form.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Try

            OleCn.Close()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The menu items route through the buttons' PerformClick, so each action keeps a single
    ''' handler.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        cmdClose.PerformClick()
    End Sub

    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        cmdFind.PerformClick()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        cmdRefresh.PerformClick()
    End Sub
    ''' <summary>
    ''' Loads one record into a new EntryFrm2 and shows it modally. The record is found by matching
    ''' SerialNo against the first selected grid cell, so a row is found only when that cell holds a
    ''' serial number. If no row matches, nothing is shown.
    ''' </summary>
    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        Dim objCommand As New OleDb.OleDbCommand()
        Dim objReader As OleDb.OleDbDataReader

        Try
            With OleCn
                If .State <> ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()
                End If
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


        Try

            objCommand.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[LoginTime],[LogoutTime],[Duration],[Amount],[Particular] from Table1 where SerialNo = ?"
            ' OLE DB binds parameters by position, so this value fills the single ? whatever name
            ' it is given.
            objCommand.Parameters.AddWithValue("@SerialNo", Me.PrintmakerGridView.SelectedCells.Item(0).Value)


            objCommand.Connection = OleCn

            objReader = objCommand.ExecuteReader


            ' Reader ordinals 0 to 9 follow the column order of the select list above, so changing
            ' that list means changing these indexes too.
            If objReader.Read() Then
                'Load the dialogState
                Dim EditFrm As New EntryFrm2

                EditFrm.WindowState = FormWindowState.Normal

                EditFrm.txtSerialNo.Text = UCase(objReader.Item(0))

                ' The cabin number is matched in the combo box by its text.
                EditFrm.CBFormState.SelectedItem = objReader.Item(1).ToString

                ' CDate converts Dat back from its upper-cased text.
                EditFrm.txtDate.Value = CDate(UCase(objReader.Item(2)))

                EditFrm.txtName.Text = UCase(objReader.Item(3))

                EditFrm.TxtIDProof.Text = UCase(objReader.Item(4).ToString)

                EditFrm.TxtLogin.Text = objReader.Item(5).ToString

                EditFrm.txtLogout.Text = objReader.Item(6).ToString

                EditFrm.TxtDuration.Text = objReader.Item(7).ToString

                EditFrm.TxtAmount.Text = objReader.Item(8).ToString

                EditFrm.TxtParticular.Text = UCase(objReader.Item(9).ToString)

                ' ShowDialog blocks until the edit form closes, while the reader and connection
                ' are still open.
                EditFrm.ShowDialog()

            End If

            OleCn.Close()

            objReader.Close()


        Catch ex As Exception
            ' On any failure the connection is closed and the message is shown.
            OleCn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error...")
        End Try

    End Sub

    ''' <summary>
    ''' After a Yes to the prompt, deletes the one record whose SerialNo equals the first selected
    ''' cell. The value goes in as an Integer parameter, so a cell that is not a serial number
    ''' raises an error, which is shown as Deletion Error.
    ''' </summary>
    Private Sub SelectedToolStripMenuItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectedToolStripMenuItemDelete.Click
        Try
            Dim DeleteTables As DialogResult = MessageBox.Show("Do you want to delete Record(s)? ", "Response", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If DeleteTables = Windows.Forms.DialogResult.Yes Then

                Try
                    With OleCn
                        If .State <> ConnectionState.Open Then
                            .ConnectionString = StrConnection()
                            .Open()
                        End If
                    End With

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                Try
                    Dim strDelTable As String = "Delete From Table1 where [SerialNo]=@SerialNo"
                    Dim delTable As OleDbCommand = New OleDbCommand(strDelTable, OleCn)
                    Dim paramSerialNo As OleDbParameter = New OleDbParameter("@SerialNo", OleDbType.Integer)
                    paramSerialNo.Value = Me.PrintmakerGridView.SelectedCells.Item(0).Value.ToString


                    delTable.Parameters.Add(paramSerialNo)

                    ' ExecuteNonQuery returns the number of rows deleted, and zero means no row
                    ' had that SerialNo. On success, the refresh reloads the grid without the
                    ' deleted row.
                    If delTable.ExecuteNonQuery <> 0 Then
                        OleCn.Close()
                        MsgBox("Record Deleted Successfully", MsgBoxStyle.Information, "Record Deleted")
                        cmdRefresh.PerformClick()
                    Else
                        OleCn.Close()
                        MsgBox("Record Deletion Failed ", MsgBoxStyle.Critical, "Deletion Failed")
                        Exit Sub
                    End If

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Deletion Error")
                    Exit Sub
                End Try

            Else
                Exit Sub

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets RecordsSelection1 up to delete a serial range: the combo box names the mode, and only
    ''' the Delete button is visible.
    ''' </summary>
    Private Sub DeleteOneSNoToAnotherSNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteOneSNoToAnotherSNoToolStripMenuItem.Click

        Try
            RecordsSelection1.CBFormState.SelectedItem = "Delete"
            RecordsSelection1.cmdDelete.Visible = True
            RecordsSelection1.cmdPrint.Visible = False


            RecordsSelection1.ShowDialog()
            ' Under Mono the dialog disables this form while it is open, so its own
            ' cmdRefresh.PerformClick() does nothing there; the grid is refreshed here.
            cmdRefresh.PerformClick()


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works like the serial range delete, but both date pickers are reset to today, so each
    ''' opening starts from a one-day range.
    ''' </summary>
    Private Sub DeleteOneDateToAnotherDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteOneDateToAnotherDateToolStripMenuItem.Click
        Try
            RecordsSelection2.CBFormState.SelectedItem = "Delete"
            RecordsSelection2.cmdDelete.Visible = True
            RecordsSelection2.cmdPrint.Visible = False
            RecordsSelection2.txtFirstDate.Value = Today
            RecordsSelection2.TxtLastDate.Value = Today

            RecordsSelection2.ShowDialog()
            ' Under Mono the dialog disables this form while it is open, so its own
            ' cmdRefresh.PerformClick() does nothing there; the grid is refreshed here.
            cmdRefresh.PerformClick()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the record whose SerialNo matches the first selected cell, shown in the Reports
    ''' viewer.
    ''' </summary>
    Private Sub SelectedToolStripMenuItemPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectedToolStripMenuItemPrint.Click
        ' The wait cursor is reset on both the success path and the error path.
        Me.Cursor = Cursors.WaitCursor
        Dim MyReport As New ReportDocument
        Dim myTables As Tables
        Dim myTable As Table
        Dim myTableLogonInfo As New TableLogOnInfo
        Dim myConnectionInfo As New ConnectionInfo
        Try
            With OleCn
                If .State <> ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Try

            'Load Report
            MyReport.Load(My.Application.Info.DirectoryPath + "\Reports\Report1.rpt")

            'Set ConnectionInfo
            With myConnectionInfo
                ' The report's own tables are pointed at the BackUp copy of the database file with
                ' an empty user and password. The data actually shown comes from the data set
                ' assigned below.
                .ServerName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                .DatabaseName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                .UserID = ""
                .Password = ""
            End With

            'Link TableLogOnInfo - Connection 
            myTables = MyReport.Database.Tables
            ' Each table in the report needs its logon info applied separately.
            For Each myTable In myTables
                myTableLogonInfo = myTable.LogOnInfo
                myTableLogonInfo.ConnectionInfo = myConnectionInfo
                myTable.ApplyLogOnInfo(myTableLogonInfo)
            Next myTable

            'Create Adapter,Create Dataset and Populate Dataset
            Dim strsql As String
            Dim cmd As OleDbCommand
            strsql = "Select SerialNo,CabinNo,Dat,CustomerName,ID_Proof,LoginTime,LogoutTime,Duration,Amount,Particular from Table1 where SerialNo like @SerialNo "

            cmd = New OleDbCommand(strsql, OleCn)
            ' The VarChar parameter compares SerialNo as text. With no wildcards in the value,
            ' LIKE matches only the exact serial, so 17 matches 17 but not 170.
            cmd.Parameters.Add("@SerialNo", OleDbType.VarChar).Value = Me.PrintmakerGridView.SelectedCells.Item(0).Value.ToString

            Dim da As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table1")
            ' SetDataSource hands the report the in-memory rows, so it prints exactly what this
            ' query returned.
            MyReport.SetDataSource(ds)

            Reports.CrystalReportViewer1.ReportSource = MyReport

            ' For a single record, the viewer's group box and its print, refresh and exit buttons
            ' are hidden.
            Reports.GroupBox1.Visible = False
            Reports.cmdPrint.Visible = False
            Reports.cmdRefresh.Visible = False
            Reports.cmdExit.Visible = False


            'Show Report
            Reports.Show()

            ' The report window is modeless, so the connection closes here while the report stays
            ' open on the data set it was given.
            OleCn.Close()
            Me.Cursor = Cursors.Default


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            OleCn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Report Error...")

        End Try


    End Sub

    ''' <summary>
    ''' Same setup as the serial range delete but in Print mode. No refresh follows, since nothing
    ''' is removed.
    ''' </summary>
    Private Sub OneSNoToAnotherSNoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneSNoToAnotherSNoToolStripMenuItem1.Click
        Try
            RecordsSelection1.CBFormState.SelectedItem = "Print"
            RecordsSelection1.cmdDelete.Visible = False
            RecordsSelection1.cmdPrint.Visible = True
            RecordsSelection1.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Date range print, with both pickers reset to today.
    ''' </summary>
    Private Sub OneDateToAnotherDateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneDateToAnotherDateToolStripMenuItem1.Click
        Try
            RecordsSelection2.CBFormState.SelectedItem = "Print"
            RecordsSelection2.cmdDelete.Visible = False
            RecordsSelection2.cmdPrint.Visible = True
            RecordsSelection2.txtFirstDate.Value = Today
            RecordsSelection2.TxtLastDate.Value = Today
            RecordsSelection2.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A two-click mode held in the menu caption. While the caption is Multiple, a click clears
    ''' every mark, reloads the grid in the marking layout, renames the item Delete Selected Records
    ''' and disables the conflicting items. With that new caption, the next click deletes every row
    ''' marked Yes once the prompt is confirmed. Any other caption does nothing.
    ''' </summary>
    Private Sub MultipleToolStripMenuItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultipleToolStripMenuItemDelete.Click
        If MultipleToolStripMenuItemDelete.Text = "Multiple" Then
            ' Marks are cleared before the reload, so only rows clicked in this round get deleted.
            RecordSelection()
            With PrintmakerGridView
                .DataSource = Nothing
                .Columns.Clear()
            End With

            Try
                With OleCn
                    ' As in Load, the reload and the switch into marking mode happen only when
                    ' OleCn was closed.
                    If .State <> ConnectionState.Open Then

                        .ConnectionString = StrConnection()
                        .Open()

                        With OleDa
                            .SelectCommand = New OleDbCommand
                            .SelectCommand.CommandText = "SELECT * FROM Table1 order by SerialNo"
                            .SelectCommand.Connection = OleCn
                            Dim cb As New OleDbCommandBuilder(OleDa)
                            DtaSet.Clear()
                            .Fill(DtaSet, "Table1")
                            ' CellClick marks rows only when column 0 has an empty header, and it
                            ' reads SerialNo from column 1, so this layout must provide both.
                            MarkingGridView(PrintmakerGridView)
                            Navigation()
                            MultipleToolStripMenuItemDelete.Text = "Delete Selected Records"
                            MultipleToolStripMenuItemPrint.Enabled = False
                            EditToolStripMenuItem.Enabled = False
                            SelectedToolStripMenuItemDelete.Enabled = False
                            SelectedToolStripMenuItemPrint.Enabled = False
                        End With
                    End If
                End With

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Error...")
            Finally
                OleCn.Close()
            End Try

        ElseIf MultipleToolStripMenuItemDelete.Text = "Delete Selected Records" Then
            Dim deleteTables As DialogResult = MessageBox.Show("Do you want to delete Record(s)? ", "Response", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' Answering No leaves the form in marking mode, so more rows can still be marked.
            If deleteTables = Windows.Forms.DialogResult.Yes Then

                Try
                    With OleCn
                        If .State <> ConnectionState.Open Then
                            .ConnectionString = StrConnection()
                            .Open()
                        End If
                    End With

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

                ' The marked rows are read first only to count them for the message, since they
                ' are gone after the delete.
                Dim objDataAdapter As New OleDb.OleDbDataAdapter("select * from Table1 where RecSelection = Yes", OleCn)
                Dim objDataSet As New DataSet()
                'Fill the dataset.
                objDataAdapter.Fill(objDataSet, "table1")

                Dim SqlString As String = "Delete FROM Table1 where RecSelection = Yes"
                Dim delCmd As OleDbCommand = New OleDb.OleDbCommand(SqlString)
                delCmd.Connection = OleCn
                Dim i As Integer = 0
                ' ExecuteNonQuery gives the number of rows removed; above zero, the message shows
                ' the count read beforehand. Example: three rows marked Yes give ( 3 ) Records
                ' Deleted Successfully, and then Refresh restores the normal mode.
                i = delCmd.ExecuteNonQuery()
                If i > 0 Then
                    MsgBox("( " & Me.BindingContext.Item(objDataSet, "Table1").Count & " ) Records Deleted Successfully", MsgBoxStyle.Information, "Records Deleted")
                    OleCn.Close()
                    cmdRefresh.PerformClick()
                Else
                    MessageBox.Show("Deletion Faild")
                    OleCn.Close()

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets RecSelection to No on every row of Table1, so a new marking round starts empty. A
    ''' failed open is only reported, and failures of the update itself are not caught here but pass
    ''' to the caller.
    ''' </summary>
    Public Sub RecordSelection()

        Try
            With OleCn
                If .State <> ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()
                End If
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


        Dim strsql As String
        strsql = "Update Table1 set RecSelection = No"
        Dim stsCheck As OleDbCommand = New OleDbCommand(strsql)

        stsCheck.Connection = OleCn

        stsCheck.ExecuteNonQuery()

        OleCn.Close()

    End Sub


    ''' <summary>
    ''' Prints every row ordered by SerialNo, with the same report and logon setup as the single
    ''' print, but leaves the viewer's own controls visible.
    ''' </summary>
    Private Sub AllToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AllToolStripMenuItem.Click

        Me.Cursor = Cursors.WaitCursor
        Dim MyReport As New ReportDocument
        Dim myTables As Tables
        Dim myTable As Table
        Dim myTableLogonInfo As New TableLogOnInfo
        Dim myConnectionInfo As New ConnectionInfo
        Try
            With OleCn
                If .State <> ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Try

            'Load Report
            MyReport.Load(My.Application.Info.DirectoryPath + "\Reports\Report1.rpt")

            'Set ConnectionInfo
            With myConnectionInfo
                .ServerName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                .DatabaseName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                .UserID = ""
                .Password = ""
            End With

            'Link TableLogOnInfo - Connection 
            myTables = MyReport.Database.Tables
            For Each myTable In myTables
                myTableLogonInfo = myTable.LogOnInfo
                myTableLogonInfo.ConnectionInfo = myConnectionInfo
                myTable.ApplyLogOnInfo(myTableLogonInfo)
            Next myTable

            'Create Adapter,Create Dataset and Populate Dataset
            Dim strsql As String
            Dim cmd As OleDbCommand
            strsql = "Select SerialNo,CabinNo,Dat,CustomerName,ID_Proof,LoginTime,LogoutTime,Duration,Amount,Particular from Table1 order by SerialNo"
            cmd = New OleDbCommand(strsql, OleCn)

            Dim da As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table1")
            MyReport.SetDataSource(ds)

            'Show Report
            Reports.CrystalReportViewer1.ReportSource = MyReport
            Reports.Show()

            OleCn.Close()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            OleCn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Report Error...")

        End Try
    End Sub

    ''' <summary>
    ''' The print counterpart of the multiple delete toggle. The first click clears the marks and
    ''' enters marking mode with the caption Print Selected Records, and the second click prints
    ''' every row marked Yes. Printing does not reset the caption, so the mode lasts until Refresh.
    ''' </summary>
    Private Sub MultipleToolStripMenuItemPrint_Click(sender As System.Object, e As System.EventArgs) Handles MultipleToolStripMenuItemPrint.Click
        If MultipleToolStripMenuItemPrint.Text = "Multiple" Then
            RecordSelection()
            With PrintmakerGridView
                .DataSource = Nothing
                .Columns.Clear()
            End With

            Try
                With OleCn
                    If .State <> ConnectionState.Open Then

                        .ConnectionString = StrConnection()
                        .Open()

                        With OleDa
                            .SelectCommand = New OleDbCommand
                            .SelectCommand.CommandText = "SELECT * FROM Table1 order by SerialNo"
                            .SelectCommand.Connection = OleCn
                            Dim cb As New OleDbCommandBuilder(OleDa)
                            DtaSet.Clear()
                            .Fill(DtaSet, "Table1")
                            MarkingGridView(PrintmakerGridView)
                            Navigation()
                            MultipleToolStripMenuItemPrint.Text = "Print Selected Records"
                            MultipleToolStripMenuItemDelete.Enabled = False
                            EditToolStripMenuItem.Enabled = False
                            SelectedToolStripMenuItemDelete.Enabled = False
                            SelectedToolStripMenuItemPrint.Enabled = False

                        End With
                    End If
                End With

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Error...")
            Finally
                OleCn.Close()
            End Try
        ElseIf MultipleToolStripMenuItemPrint.Text = "Print Selected Records" Then
            ' Same report setup as the single print, with the rows chosen by RecSelection = Yes.
            Me.Cursor = Cursors.WaitCursor
            Dim MyReport As New ReportDocument
            Dim myTables As Tables
            Dim myTable As Table
            Dim myTableLogonInfo As New TableLogOnInfo
            Dim myConnectionInfo As New ConnectionInfo
            Try
                With OleCn
                    If .State <> ConnectionState.Open Then

                        .ConnectionString = StrConnection()
                        .Open()
                    End If
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

            Try

                'Load Report
                MyReport.Load(My.Application.Info.DirectoryPath + "\Reports\Report1.rpt")

                'Set ConnectionInfo
                With myConnectionInfo
                    .ServerName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                    .DatabaseName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                    .UserID = ""
                    .Password = ""
                End With

                'Link TableLogOnInfo - Connection 
                myTables = MyReport.Database.Tables
                For Each myTable In myTables
                    myTableLogonInfo = myTable.LogOnInfo
                    myTableLogonInfo.ConnectionInfo = myConnectionInfo
                    myTable.ApplyLogOnInfo(myTableLogonInfo)
                Next myTable

                'Create Adapter,Create Dataset and Populate Dataset
                Dim strsql As String
                Dim cmd As OleDbCommand
                ' The marks are read straight from the database, where CellClick wrote them, not
                ' from the grid.
                strsql = "Select SerialNo,CabinNo,Dat,CustomerName,ID_Proof,LoginTime,LogoutTime,Duration,Amount,Particular from Table1 where RecSelection = Yes order by SerialNo"
                cmd = New OleDbCommand(strsql, OleCn)
                Dim da As New OleDbDataAdapter(cmd)
                Dim ds As New DataSet
                da.Fill(ds, "Table1")
                MyReport.SetDataSource(ds)

                Reports.CrystalReportViewer1.ReportSource = MyReport

                ' The viewer controls are hidden here as they are for a single record.
                Reports.GroupBox1.Visible = False
                Reports.cmdPrint.Visible = False
                Reports.cmdRefresh.Visible = False
                Reports.cmdExit.Visible = False

                'Show Report
                Reports.Show()

                OleCn.Close()
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                OleCn.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Report Error...")

            End Try

        End If
    End Sub

End Class
