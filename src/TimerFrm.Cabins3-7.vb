' Handles the link labels for cabins 3 to 7 on the timer form, and each handler branches on
' whether that cabin's timer is running. With the timer stopped, the entry form's default instance
' is opened modally with its cabin selector set to the cabin number. With the timer running, the
' serial number in the cabin's text box is looked up in Table1 over the form's shared OleCn
' connection. A matching row fills a new EntryFrm2 logout form along with this form's login time
' and duration labels and the current time, while a missing row sends the user back to the entry
' form. The five handlers differ only in the cabin number and the controls they read.
Imports System.Data.OleDb

Partial Public Class TimerFrm
    Inherits System.Windows.Forms.Form

    '****************************LINK LABEL (LOGIN-->ENTRYFORM) CODE**********************************


    Private Sub LinkLblCabin3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin3.LinkClicked

        ' Any exception from setting the selector or showing the entry form is swallowed, and
        ' control falls through to the running-timer check below. If the timer is still stopped,
        ' the click then ends with no message.
        Try
            ' A stopped timer means this cabin has no running session, so the click starts an
            ' entry instead of a logout.
            If TimerCabin3.Enabled = False Then

                'This code for time start code  when clicked on any computer.
                'but if clicked to edit the value.
                EntryFrm.CBFormState.SelectedItem = "3"


                ' ShowDialog blocks until the entry form closes. Exit Sub then keeps the logout
                ' branch below from running in the same click, whatever the timer's state is by
                ' then.
                EntryFrm.ShowDialog()
                Exit Sub
            End If


        Catch ex As Exception

        End Try

        ' Reached only when the first block did not exit, which means the timer was running or the
        ' entry path threw.
        If TimerCabin3.Enabled = True Then
            'It reflect to current computer(pc3) the specific record for this value.
            Dim cmnd As New OleDbCommand
            Try

                ' OleCn is shared by the whole form, so an already open connection is reused. Exit
                ' Try skips setting ConnectionString, which OleDbConnection does not allow while
                ' the connection is open.
                With OleCn

                    If .State = ConnectionState.Open Then Exit Try
                    .ConnectionString = StrConnection()
                    .Open()
                End With
            Catch ex As Exception
                ' The method goes on after a failed open. ExecuteReader then throws on the closed
                ' connection, and the second Catch reports that as a logout error.
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            Try
                ' OleDb binds "?" placeholders by position, not by name, so only the order in
                ' which parameters are added matters. CabinNo (column 1) is selected but never
                ' read.
                cmnd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' The serial number is passed as the text box's string exactly as typed.
                cmnd.Parameters.AddWithValue("?", TxtSnoCabin3.Text)
                cmnd.Connection = OleCn

                Dim Rdr As OleDbDataReader
                Rdr = cmnd.ExecuteReader

                ' Read returns True only when a row with this serial number exists. If several
                ' rows match, only the first one is used.
                If Rdr.Read() = True Then

                    'If the value is not deleted(false) then proceed this step.
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    ' The logout form receives the cabin as text, here "3", so it can tell which
                    ' cabin it is closing.
                    LogoutFrm.CBFormState.Text = "3"
                    ' A DBNull in the serial, date or name cannot convert to String, so the error
                    ' is shown below and the logout form is not opened. An empty ID proof or
                    ' particular shows as blank.
                    LogoutFrm.txtSerialNo.Text = UCase(Rdr(0))
                    ' UCase returns a String, which is implicitly converted when assigned to
                    ' Value. Text that cannot be converted throws, and the Catch below handles it.
                    LogoutFrm.txtDate.Value = UCase(Rdr(2))
                    LogoutFrm.txtName.Text = UCase(Rdr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Rdr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Rdr(5).ToString)
                    ' Login time and duration come from this form's cabin labels, not from the
                    ' database row. The logout time is the current local time in the machine's
                    ' long time format.
                    LogoutFrm.TxtLogin.Text = LblTimeCabin3.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin3.Text

                    ' The reader and OleCn stay open for as long as the modal logout form is
                    ' shown.
                    LogoutFrm.ShowDialog()
                Else
                    'If it is null or deleted.

                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' A missing serial number reopens the same entry form as the stopped-timer
                    ' path, preselected for cabin 3, so the session can be recorded again.
                    EntryFrm.CBFormState.SelectedItem = "3"
                    EntryFrm.ShowDialog()


                End If


                ' These lines are skipped when anything above throws; the Catch then closes OleCn.
                OleCn.Close()
                Rdr.Close()

            Catch ex As Exception
                ' Closing here after a failed open or query leaves OleCn closed, so the next click
                ' sets its connection string and opens it again.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Same flow as the cabin 3 handler, using TimerCabin4, TxtSnoCabin4, LblTimeCabin4,
    ''' LblDurationCabin4 and the selector value "4".
    ''' </summary>
    Private Sub LinkLblCabin4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin4.LinkClicked

        ' Errors from the entry path are swallowed here as in cabin 3, falling through to the
        ' running-timer check.
        Try
            If TimerCabin4.Enabled = False Then

                'This code for time start code  when clicked on any computer.
                'but if clicked to edit the value.
                EntryFrm.CBFormState.SelectedItem = "4"


                EntryFrm.ShowDialog()
                Exit Sub
            End If


        Catch ex As Exception

        End Try

        If TimerCabin4.Enabled = True Then
            'It reflect to current computer(pc4) the specific record for this value.
            Dim cmnd As New OleDbCommand
            Try

                With OleCn

                    ' Reuses OleCn if another handler or earlier click left it open. Otherwise it
                    ' resets the connection string and opens it.
                    If .State = ConnectionState.Open Then Exit Try
                    .ConnectionString = StrConnection()
                    .Open()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            Try
                cmnd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' Looks up the serial number shown for cabin 4. An empty text box sends an empty
                ' string, which normally matches no row and leads to the "Record Deleted" message.
                cmnd.Parameters.AddWithValue("?", TxtSnoCabin4.Text)
                cmnd.Connection = OleCn

                Dim Rdr As OleDbDataReader
                Rdr = cmnd.ExecuteReader

                If Rdr.Read() = True Then

                    'If the value is not deleted(false) then proceed this step.
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "4"
                    ' Serial, date and name carry no ToString, so a DBNull in them throws and the
                    ' logout form is not shown. ID proof and particular turn DBNull into blank
                    ' text.
                    LogoutFrm.txtSerialNo.Text = UCase(Rdr(0))
                    LogoutFrm.txtDate.Value = UCase(Rdr(2))
                    LogoutFrm.txtName.Text = UCase(Rdr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Rdr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Rdr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin4.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin4.Text

                    ' Blocks until the logout form closes. Only then does execution reach the
                    ' Close calls below.
                    LogoutFrm.ShowDialog()
                Else
                    'If it is null or deleted.

                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "4"
                    EntryFrm.ShowDialog()


                End If


                OleCn.Close()
                Rdr.Close()

            Catch ex As Exception
                ' Reports any lookup or form error under the logout caption. This includes the
                ' follow-on error after a failed connection open.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Same flow for cabin 5, driven by TimerCabin5 and the cabin 5 serial, time and duration
    ''' controls.
    ''' </summary>
    Private Sub LinkLblCabin5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin5.LinkClicked

        Try
            If TimerCabin5.Enabled = False Then

                'This code for time start code  when clicked on any computer.
                'but if clicked to edit the value.
                EntryFrm.CBFormState.SelectedItem = "5"


                EntryFrm.ShowDialog()
                Exit Sub
            End If


        Catch ex As Exception

        End Try

        If TimerCabin5.Enabled = True Then
            'It reflect to current computer(pc5) the specific record for this value.
            Dim cmnd As New OleDbCommand
            Try

                With OleCn

                    ' Exit Try leaves only this connection block, so the query below still runs on
                    ' the already open connection.
                    If .State = ConnectionState.Open Then Exit Try
                    .ConnectionString = StrConnection()
                    .Open()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            Try
                cmnd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' For example, with TxtSnoCabin5 holding "12", the query returns the Table1 row
                ' whose SerialNo is 12, if there is one.
                cmnd.Parameters.AddWithValue("?", TxtSnoCabin5.Text)
                cmnd.Connection = OleCn

                Dim Rdr As OleDbDataReader
                Rdr = cmnd.ExecuteReader

                If Rdr.Read() = True Then

                    'If the value is not deleted(false) then proceed this step.
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "5"
                    LogoutFrm.txtSerialNo.Text = UCase(Rdr(0))
                    ' The date field goes through the same UCase and implicit conversion as in
                    ' cabin 3, so an unconvertible value ends in the logout error box.
                    LogoutFrm.txtDate.Value = UCase(Rdr(2))
                    LogoutFrm.txtName.Text = UCase(Rdr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Rdr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Rdr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin5.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin5.Text

                    LogoutFrm.ShowDialog()
                Else
                    'If it is null or deleted.

                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Preselects cabin 5 on the entry form before reopening it after a missing
                    ' record.
                    EntryFrm.CBFormState.SelectedItem = "5"
                    EntryFrm.ShowDialog()


                End If


                OleCn.Close()
                Rdr.Close()

            Catch ex As Exception
                ' Leaves OleCn closed after any failure, so the next click reopens it cleanly.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Same flow for cabin 6. Its stopped-timer path opens the entry form with "6" selected.
    ''' </summary>
    Private Sub LinkLblCabin6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin6.LinkClicked

        Try
            If TimerCabin6.Enabled = False Then

                'This code for time start code  when clicked on any computer.
                'but if clicked to edit the value.
                EntryFrm.CBFormState.SelectedItem = "6"


                EntryFrm.ShowDialog()
                Exit Sub
            End If


        Catch ex As Exception

        End Try

        If TimerCabin6.Enabled = True Then
            'It reflect to current computer(pc6) the specific record for this value.
            Dim cmnd As New OleDbCommand
            Try

                With OleCn

                    ' OleCn state is shared with the other cabin handlers, so this check also
                    ' covers a connection they left open.
                    If .State = ConnectionState.Open Then Exit Try
                    .ConnectionString = StrConnection()
                    .Open()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            Try
                cmnd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' The parameter value is the cabin 6 serial text, bound positionally to the single
                ' placeholder.
                cmnd.Parameters.AddWithValue("?", TxtSnoCabin6.Text)
                cmnd.Connection = OleCn

                Dim Rdr As OleDbDataReader
                Rdr = cmnd.ExecuteReader

                If Rdr.Read() = True Then

                    'If the value is not deleted(false) then proceed this step.
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "6"
                    LogoutFrm.txtSerialNo.Text = UCase(Rdr(0))
                    LogoutFrm.txtDate.Value = UCase(Rdr(2))
                    LogoutFrm.txtName.Text = UCase(Rdr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Rdr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Rdr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin6.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    ' Duration is copied from the cabin 6 label as displayed, not recomputed from
                    ' the login and logout times.
                    LogoutFrm.TxtDuration.Text = LblDurationCabin6.Text

                    LogoutFrm.ShowDialog()
                Else
                    'If it is null or deleted.

                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' A serial number with no matching row sends the user back to entry for cabin
                    ' 6.
                    EntryFrm.CBFormState.SelectedItem = "6"
                    EntryFrm.ShowDialog()


                End If


                OleCn.Close()
                Rdr.Close()

            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Same flow for cabin 7, keyed on TimerCabin7 and the cabin 7 controls.
    ''' </summary>
    Private Sub LinkLblCabin7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin7.LinkClicked

        Try
            If TimerCabin7.Enabled = False Then

                'This code for time start code  when clicked on any computer.
                'but if clicked to edit the value.
                EntryFrm.CBFormState.SelectedItem = "7"


                EntryFrm.ShowDialog()
                Exit Sub
            End If


        Catch ex As Exception

        End Try

        If TimerCabin7.Enabled = True Then
            'It reflect to current computer(pc7) the specific record for this value.
            Dim cmnd As New OleDbCommand
            Try

                With OleCn

                    ' Skips reassigning the connection string when OleCn is already open, since
                    ' that is not allowed on an open connection.
                    If .State = ConnectionState.Open Then Exit Try
                    .ConnectionString = StrConnection()
                    .Open()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            Try
                cmnd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                cmnd.Parameters.AddWithValue("?", TxtSnoCabin7.Text)
                cmnd.Connection = OleCn

                Dim Rdr As OleDbDataReader
                Rdr = cmnd.ExecuteReader

                If Rdr.Read() = True Then

                    'If the value is not deleted(false) then proceed this step.
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    ' Marks the logout form as belonging to cabin 7.
                    LogoutFrm.CBFormState.Text = "7"
                    LogoutFrm.txtSerialNo.Text = UCase(Rdr(0))
                    LogoutFrm.txtDate.Value = UCase(Rdr(2))
                    LogoutFrm.txtName.Text = UCase(Rdr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Rdr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Rdr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin7.Text
                    ' Logout time is taken at the moment the form is filled, before it is shown.
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin7.Text

                    LogoutFrm.ShowDialog()
                Else
                    'If it is null or deleted.

                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "7"
                    ' The entry form is reused for cabin 7 when the looked-up record is gone.
                    EntryFrm.ShowDialog()


                End If


                OleCn.Close()
                Rdr.Close()

            Catch ex As Exception
                ' Any failure in the cabin 7 lookup closes OleCn and shows the message under the
                ' logout caption.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If


    End Sub
End Class
