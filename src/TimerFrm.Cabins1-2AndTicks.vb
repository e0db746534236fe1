' Tracks cabin sessions on the timer form. Each cabin's timer Tick handler reads the login time
' shown in that cabin's label and writes the elapsed time into its duration label. The cabin 1 and
' cabin 2 link labels choose a path from the cabin's timer state. A disabled timer opens the
' shared entry form with the cabin number preselected. An enabled timer looks up the session's row
' by serial number through the shared OleCn connection, then shows a new logout form filled with
' that row, the login time, the current time and the last computed duration.
Imports System.Data.OleDb
Partial Public Class TimerFrm
    Inherits System.Windows.Forms.Form

#Region "Cabin 1"

    ''' <summary>
    ''' Branches on TimerCabin1.Enabled rather than on a separate flag: disabled leads to the entry
    ''' form, enabled to the logout lookup. The first branch ends in Exit Sub after the dialog
    ''' closes, so one click never runs both paths even if the dialog changes the timer.
    ''' </summary>
    Private Sub LinkLblCabin1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin1.LinkClicked
        ' Any exception from setting the selection or showing the dialog is swallowed here.
        ' Control then falls to the second check, which runs the lookup only if the timer is
        ' enabled at that moment.
        Try

            If TimerCabin1.Enabled = False Then
                ' The selection is set before ShowDialog, so the dialog opens with cabin 1 already
                ' chosen in CBFormState.
                EntryFrm.CBFormState.SelectedItem = "1"
                EntryFrm.ShowDialog()
                Exit Sub
            End If

        Catch ex As Exception

        End Try

        If TimerCabin1.Enabled = True Then
            Dim cmd As New OleDbCommand
            Dim rdr As OleDbDataReader

            Try
                ' OleCn is shared with other code, so it is opened only when not already open. An
                ' already open connection keeps its current connection string.
                If OleCn.State <> ConnectionState.Open Then
                    With OleCn
                        .ConnectionString = StrConnection()
                        .Open()
                    End With
                End If
            Catch ex As Exception
                ' A failed open shows this message but does not leave the Sub. The query below
                ' then runs on the unopened connection, and its error lands in the second Catch.
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                With cmd
                    ' OleDb binds ? placeholders by position, so the name given to AddWithValue
                    ' plays no part in matching. The serial number is passed as the text of
                    ' TxtSnoCabin1.
                    .CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                    .Parameters.AddWithValue("?", Me.TxtSnoCabin1.Text)
                    .Connection = OleCn
                    rdr = .ExecuteReader
                End With
                ' Only the first returned row is read; if several rows share the serial number,
                ' the rest are ignored.
                If rdr.Read Then
                    ' A fresh EntryFrm2 is created on each click, so no field values carry over
                    ' from an earlier logout.
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "1"
                    LogoutFrm.txtSerialNo.Text = UCase(rdr.Item(0))
                    LogoutFrm.txtDate.Value = UCase(rdr.Item(2))
                    LogoutFrm.txtName.Text = UCase(rdr.Item(3))
                    ' Columns 4 and 5 go through ToString first, so a DBNull value there becomes
                    ' empty text before UCase.
                    LogoutFrm.TxtIDProof.Text = UCase(rdr.Item(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(rdr.Item(5).ToString)
                    ' The login time and duration are copied from the cabin labels. The duration
                    ' is whatever the last tick wrote and is not recomputed here, so it can trail
                    ' the logout time taken on the next line by up to one timer interval.
                    LogoutFrm.TxtLogin.Text = LblTimeCabin1.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin1.Text
                    LogoutFrm.ShowDialog()
                Else
                    ' With no matching row, the user is sent to the entry form for cabin 1, the
                    ' same form the disabled-timer branch opens.
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "1"
                    EntryFrm.ShowDialog()
                End If
                ' These run only after the modal dialogs close. An exception earlier in the block
                ' skips them, and the Catch closes the connection instead.
                OleCn.Close()
                rdr.Close()
            Catch ex As Exception
                ' Closing here keeps the shared connection from staying open after a failed query
                ' or a failure inside either dialog.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the cabin 1 duration on every tick from the login-time label alone. It keeps no
    ''' state of its own, so any change to LblTimeCabin1 shows up in the next result.
    ''' </summary>
    Private Sub TimerCabin1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin1.Tick
        Try

            ' If the label text cannot be converted to a Date, for example when it is empty, CType
            ' throws and the empty Catch leaves the previous duration text in place.
            Dim LoginTime As Date = CType(LblTimeCabin1.Text, Date)
            ' Now is formatted as a long time string and parsed back, so it carries only the time
            ' of day. If the label also holds only a time, the date parts cancel in the
            ' subtraction. Example: start 10:15:30 and now 11:47:05 give 01:31:35. A time of day
            ' before the start is on the next day: start 23:50:00 and now 00:10:00 give 00:20:00.
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            ' For a span under one day, TimeSpan.ToString gives hh:mm:ss with no day prefix, for
            ' example 01:31:35.
            LblDurationCabin1.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 2"

    ''' <summary>
    ''' Cabin 2 copy of the cabin 1 tick logic, reading LblTimeCabin2 and writing LblDurationCabin2.
    ''' The midnight step and the swallowed parse errors behave the same way.
    ''' </summary>
    Private Sub TimerCabin2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin2.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin2.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            ' Example: login 22:00:00 and now 01:30:00. The current time is first moved one day
            ' ahead, which gives 03:30:00 instead of a negative span.
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin2.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 3"

    ''' <summary>
    ''' Cabin 3 version. Each cabin has its own timer, handler and labels, so a parse failure in one
    ''' cabin's label does not stop the others from updating.
    ''' </summary>
    Private Sub TimerCabin3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin3.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin3.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            ' Equal times are not shifted because the test is strictly less than: a start and a
            ' current time of 09:00:00 give 00:00:00.
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin3.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 4"

    ''' <summary>
    ''' Cabin 4 version of the same duration computation.
    ''' </summary>
    Private Sub TimerCabin4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin4.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin4.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            ' Example: login 14:05:10 and now 14:06:00 give 00:00:50, with no day shift because
            ' the current time is later.
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin4.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 5"

    ''' <summary>
    ''' Cabin 5 version. The label is written only after every step succeeds, so it never shows a
    ''' partly computed value.
    ''' </summary>
    Private Sub TimerCabin5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin5.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin5.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin5.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 6"

    ''' <summary>
    ''' Cabin 6 version of the tick logic, driven by TimerCabin6 and its two labels.
    ''' </summary>
    Private Sub TimerCabin6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin6.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin6.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            ' A one-second-earlier time of day wraps almost a full day: login 00:00:01 and now
            ' 00:00:00 read as 23:59:59.
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin6.Text = duration.ToString
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 7"

    ''' <summary>
    ''' Cabin 7 version. It needs LblTimeCabin7 to hold text that CType can read as a Date, or the
    ''' tick changes nothing.
    ''' </summary>
    Private Sub TimerCabin7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin7.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin7.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin7.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 8"

    ''' <summary>
    ''' Cabin 8 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin8.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin8.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            ' Example: login 18:45:00 and now 07:15:00. The current time moves to the next day,
            ' giving 12:30:00.
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin8.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 9"

    ''' <summary>
    ''' Cabin 9 version. The result depends only on the label text and the clock at the moment of
    ''' the tick.
    ''' </summary>
    Private Sub TimerCabin9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin9.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin9.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin9.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 10"

    ''' <summary>
    ''' Cabin 10 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin10.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin10.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            ' Example: login 12:00:00 and now 11:59:59 give 23:59:59, because the earlier current
            ' time is pushed one day ahead.
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin10.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 11"

    ''' <summary>
    ''' Cabin 11 version of the same computation.
    ''' </summary>
    Private Sub TimerCabin11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin11.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin11.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin11.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 12"

    ''' <summary>
    ''' Cabin 12 version. Like the others, it overwrites the duration label in full on each
    ''' successful tick.
    ''' </summary>
    Private Sub TimerCabin12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin12.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin12.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin12.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 13"

    ''' <summary>
    ''' Cabin 13 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin13.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin13.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin13.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 14"

    ''' <summary>
    ''' Cabin 14 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin14.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin14.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            ' Example: login 08:00:00 and now 16:20:45 give 08:20:45.
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin14.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 15"

    ''' <summary>
    ''' Cabin 15 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin15.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin15.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin15.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 16"

    ''' <summary>
    ''' Cabin 16 version. Its labels are independent of the other cabins' labels.
    ''' </summary>
    Private Sub TimerCabin16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin16.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin16.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin16.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 17"

    ''' <summary>
    ''' Cabin 17 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin17.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin17.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin17.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 18"

    ''' <summary>
    ''' Cabin 18 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin18.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin18.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin18.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 19"

    ''' <summary>
    ''' Cabin 19 version of the tick logic.
    ''' </summary>
    Private Sub TimerCabin19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin19.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin19.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            ' Example: login 21:30:15 and now 00:00:15 give 02:30:00 after the one-day shift.
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin19.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cabin 20"

    ''' <summary>
    ''' Cabin 20 version of the tick logic, the last of the per-cabin handlers.
    ''' </summary>
    Private Sub TimerCabin20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCabin20.Tick
        Try

            Dim LoginTime As Date = CType(LblTimeCabin20.Text, Date)
            Dim CurrentTime As Date = CType(Now.ToLongTimeString, Date)
            If CurrentTime < LoginTime Then CurrentTime = CurrentTime.AddDays(1)
            Dim duration As TimeSpan = (CurrentTime - LoginTime)
            LblDurationCabin20.Text = duration.ToString

        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Cabin 2 counterpart of LinkLblCabin1_LinkClicked. It follows the same branch on the timer
    ''' but uses cabin number "2", TxtSnoCabin2 and the cabin 2 labels, so any change to one handler
    ''' needs the same change in the other.
    ''' </summary>
    Private Sub LinkLblCabin2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin2.LinkClicked
        Try

            If TimerCabin2.Enabled = False Then
                ' Preselects "2" so the entry dialog opens for cabin 2.
                EntryFrm.CBFormState.SelectedItem = "2"
                EntryFrm.ShowDialog()
                Exit Sub
            End If

        Catch ex As Exception

        End Try

        If TimerCabin2.Enabled = True Then
            Dim cmd As New OleDbCommand
            Dim rdr As OleDbDataReader

            Try
                ' The same shared-connection rule as cabin 1: open only when closed, and keep an
                ' existing connection string.
                If OleCn.State <> ConnectionState.Open Then
                    With OleCn
                        .ConnectionString = StrConnection()
                        .Open()
                    End With
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                With cmd
                    .CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                    ' The serial number for cabin 2 comes from TxtSnoCabin2 and is bound to the
                    ' single positional placeholder.
                    .Parameters.AddWithValue("?", Me.TxtSnoCabin2.Text)
                    .Connection = OleCn
                    rdr = .ExecuteReader
                End With
                If rdr.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "2"
                    LogoutFrm.txtSerialNo.Text = UCase(rdr.Item(0))
                    LogoutFrm.txtDate.Value = UCase(rdr.Item(2))
                    LogoutFrm.txtName.Text = UCase(rdr.Item(3))
                    LogoutFrm.TxtIDProof.Text = UCase(rdr.Item(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(rdr.Item(5).ToString)
                    ' The login time and the last ticked duration come from the cabin 2 labels
                    ' that TimerCabin2_Tick maintains.
                    LogoutFrm.TxtLogin.Text = LblTimeCabin2.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin2.Text
                    LogoutFrm.ShowDialog()
                Else
                    ' A missing row sends the user back to the cabin 2 entry form.
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "2"
                    EntryFrm.ShowDialog()
                End If
                ' These run only after the modal dialogs close. An exception earlier in the block
                ' skips them, and the Catch closes the connection instead.
                OleCn.Close()
                rdr.Close()
            Catch ex As Exception
                ' This closes the shared connection on any failure in the lookup or in either
                ' dialog.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class
