Public Class Form1
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        If txtFirstDate.Text = "" Or TxtLastDate.Text = "" Then
            MessageBox.Show("Please Enter First SNo and Last SNo", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim msg As DialogResult
        msg = MessageBox.Show("Do you want to delete this Record? ", "Response", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msg = Windows.Forms.DialogResult.Yes Then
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
                ' OleDb binds ? placeholders by position, so FirstDate must be added before
                ' LastDate; BETWEEN includes both end dates.
                Dim da As New OleDb.OleDbDataAdapter("select * from Table1 where [Dat] between ? and ?", OleCn)
                ' The picker text goes in its dd/MM/yyyy custom format.
                da.SelectCommand.Parameters.AddWithValue("@FirstDate", Me.txtFirstDate.Text)
                da.SelectCommand.Parameters.AddWithValue("@LastDate", Me.TxtLastDate.Text)
                Dim ds As New DataSet
                da.Fill(ds, "table1")
                ' The count shown is the number of rows the select returned.
                MsgBox("( " & CStr(Me.BindingContext(ds, "Table1").Count) & " ) Records Deleted Successfully", MsgBoxStyle.Information, "Records Deleted")
                OleCn.Close()

                MainFrm.cmdRefresh.PerformClick()
                Me.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message.ToString, "Deletion Error")
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Timer1 reads this label back as the start time on every tick.
        LblTimeCabin1.Text = Now.ToLongTimeString.ToString
        TxtLogoutTimeCabin1.Enabled = True
        Timer1.Enabled = True

    End Sub

    Private Sub TimerCabin1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin1.Tick
        TxtLogoutTimeCabin1.Text = Now.ToLongTimeString.ToString

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim LoginTime As Date
            LoginTime = CDate(LblTimeCabin1.Text)
            Dim CurrentTime As Date
            ' The long time string drops the date, so both values share one base date. Example:
            ' login 10:15:00, now 11:30:20 gives 01:15:20; after midnight it turns negative.
            CurrentTime = CDate(Now.ToLongTimeString.ToString)
            Dim TimeDiff As New TimeSpan
            TimeDiff = CurrentTime - LoginTime
            LblDurationCabin1.Text = TimeDiff.ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub
End Class
