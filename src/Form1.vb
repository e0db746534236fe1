''' <summary>
''' Deletes every Table1 record whose [Dat] lies between two picked dates once the user confirms,
''' reports how many rows matched, then refreshes the main form and closes. It also times one cabin
''' session. A button stamps the login time into a label and starts two timers: one copies the clock
''' into the logout box, and the other parses the stamped label to show the elapsed duration. The
''' shared OleCn connection is opened only when needed and closed after the delete attempt.
''' </summary>
Public Class Form1
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ' The check comes before the confirmation, so nothing is asked or deleted without both
        ' range ends.
        If txtFirstDate.Text = "" Or TxtLastDate.Text = "" Then
            MessageBox.Show("Please Enter First SNo and Last SNo", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim msg As DialogResult
        msg = MessageBox.Show("Do you want to delete this Record? ", "Response", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msg = Windows.Forms.DialogResult.Yes Then
            Try
                With OleCn
                    ' A connection that is already open is reused. If opening fails, the error is
                    ' shown and the delete is still attempted, so its own error lands in the
                    ' second Catch.
                    If .State <> ConnectionState.Open Then
                        .ConnectionString = StrConnection()
                        .Open()
                    End If
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Try
                ' OleDb binds ? placeholders by position, not by name, so the parameters must be
                ' added in first-then-last order. This select only counts the matching rows.
                Dim da As New OleDb.OleDbDataAdapter("select * from Table1 where [Dat] between ? and ?", OleCn)
                ' The pickers' dates go as Date values, so they compare as dates.
                da.SelectCommand.Parameters.AddWithValue("@FirstDate", Me.txtFirstDate.Value.Date)
                da.SelectCommand.Parameters.AddWithValue("@LastDate", Me.TxtLastDate.Value.Date)
                Dim ds As New DataSet
                da.Fill(ds, "table1")
                ' Uses the same range and order as the select, so the reported count matches the
                ' deleted rows unless the table changes between the two commands.
                Dim cmd As New OleDb.OleDbCommand("Delete From Table1 where [Dat] between ? and ?", OleCn)
                cmd.Parameters.AddWithValue("@FirstDate", Me.txtFirstDate.Value.Date)
                cmd.Parameters.AddWithValue("@LastDate", Me.TxtLastDate.Value.Date)
                cmd.ExecuteNonQuery()
                ' The count shown is the number of rows the select returned before the delete.
                MsgBox("( " & CStr(Me.BindingContext(ds, "Table1").Count) & " ) Records Deleted Successfully", MsgBoxStyle.Information, "Records Deleted")
                OleCn.Close()

                ' The main form reloads its data through its own refresh button before this form
                ' closes.
                MainFrm.cmdRefresh.PerformClick()
                Me.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Deletion Error")
                Exit Sub
            Finally
                ' Also runs after the success path has closed the connection; closing an already
                ' closed OleDbConnection raises no error.
                OleCn.Close()
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Timer1_Tick parses this text back with CDate, so the long time format must round-trip
        ' under the current culture.
        LblTimeCabin1.Text = Now.ToLongTimeString
        TxtLogoutTimeCabin1.Enabled = True
        TimerCabin1.Enabled = True
        Timer1.Enabled = True

    End Sub

    Private Sub TimerCabin1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin1.Tick
        TxtLogoutTimeCabin1.Text = Now.ToLongTimeString

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim LoginTime As Date
            ' If the label text cannot be parsed, the Catch shows a message on every tick for as
            ' long as Timer1 runs.
            LoginTime = CDate(LblTimeCabin1.Text)
            Dim CurrentTime As Date
            ' The long time string drops the date, so both values share one base date. Example:
            ' login 10:15:00, now 11:30:20 gives 01:15:20; after midnight, now is on the next day.
            CurrentTime = CDate(Now.ToLongTimeString)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim TimeDiff As New TimeSpan
            TimeDiff = CurrentTime - LoginTime
            ' TimeSpan.ToString gives hh:mm:ss, such as 01:15:20, and the day added above keeps
            ' the result under 24 hours.
            LblDurationCabin1.Text = TimeDiff.ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub
End Class
