' Handles clicks on the links for cabins 8 to 12, and every handler takes one of two paths
' depending on whether that cabin's timer is running. When the timer is off, the shared EntryFrm
' is preselected to the cabin number and shown modally so a new session can be entered. When the
' timer is on, the cabin's serial-number box is used to look up the session row in Table1 through
' the form-level connection OleCn. That row, together with the cabin's login-time and duration
' labels, is then copied into a new EntryFrm2 for logout. If no row matches, the user is sent back
' to EntryFrm to enter the session again.
Imports System.Data.OleDb

Partial Public Class TimerFrm
    Inherits System.Windows.Forms.Form

    Private Sub LinkLblCabin8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin8.LinkClicked
        ' Any exception in this first block is swallowed, and control falls through to the
        ' running-timer check below.
        Try
            'If Initialise button is clicked and label is not started, then on clicking the link, go to Login frm
            If (TimerCabin8.Enabled = False) Then
                ' EntryFrm is used as the default form instance, so the same object is reused on
                ' every click. Setting SelectedItem to "8" picks the matching list entry before
                ' the dialog opens.
                EntryFrm.CBFormState.SelectedItem = "8"
                ' just pass the cabin no as aparameter and leave the rest of the page to user
                EntryFrm.ShowDialog()          'no need to unload the form as it is closed by its own 
                ' Return keeps the logout branch from running in the same click, even if the entry
                ' dialog has just started this cabin's timer.
                Return
            End If
        Catch ex As Exception
        End Try


        'If Initialise button is clicked and label is started, then on clicking the link, go to login and invoice frm
        If (TimerCabin8.Enabled = True) Then
            Dim cmd As New OleDbCommand
            Dim Reader As OleDbDataReader
            Try
                ' OleCn is shared by the form, so it is opened only when it is not already open.
                ' Its connection string is reloaded from StrConnection before each open.
                If OleCn.State <> ConnectionState.Open Then
                    OleCn.ConnectionString = StrConnection()
                    OleCn.Open()
                End If
            Catch ex As Exception
                ' A failed open is only reported and execution continues. The query below then
                ' fails on the closed connection, and its Catch shows a second message.
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                ' The row is read by position: 0 is the serial number, 2 the date, 3 the name, 4
                ' the ID proof and 5 the particular. Column 1 is fetched but never read, because
                ' the cabin number comes from this handler.
                cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' OLE DB binds ? placeholders by position, so the parameter name has no effect.
                ' CDbl throws on blank or non-numeric text, for example an empty serial box, and
                ' that case ends in the Catch below as a logout error.
                cmd.Parameters.AddWithValue("@SerialNo", CDbl(TxtSnoCabin8.Text))
                cmd.Connection = OleCn
                Reader = cmd.ExecuteReader()

                ' Only the first matching row is used. If a serial number appears more than once,
                ' the later rows are ignored.
                If Reader.Read() Then
                    Dim LogoutFrm As New EntryFrm2                        'just copy the text from login frm and invoice frm
                    LogoutFrm.WindowState = FormWindowState.Normal    'No need to show that fields again, just put that fields values in respective combos.
                    LogoutFrm.CBFormState.Text = "8"
                    LogoutFrm.txtSerialNo.Text = UCase(Reader(0))
                    LogoutFrm.txtDate.Value = UCase(Reader(2))
                    LogoutFrm.txtName.Text = UCase(Reader(3))
                    ' ToString turns a DBNull in these two columns into an empty string before
                    ' UCase is applied.
                    LogoutFrm.TxtIDProof.Text = UCase(Reader(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Reader(5).ToString)
                    ' Login time and duration are copied from the label text shown at the moment
                    ' of the click, not recalculated. The logout time is the current time in the
                    ' culture's long time format.
                    LogoutFrm.TxtLogin.Text = LblTimeCabin8.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin8.Text
                    ' ShowDialog blocks until the logout form closes, and the connection and
                    ' reader stay open for that whole time.
                    LogoutFrm.ShowDialog()
                Else
                    ' No row means this serial number is no longer in Table1, so the user is
                    ' routed to a fresh entry for the same cabin.
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "8"
                    EntryFrm.ShowDialog()
                End If
                ' This line is reached only if nothing above threw. On an error the Catch closes
                ' the connection, and with it the reader.
                OleCn.Close()
                Reader.Close()
            Catch ex As Exception
                ' Closing an already closed connection raises no error, so this works whether or
                ' not the earlier open succeeded.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Cabin 9 follows the same flow as cabin 8, keyed on TimerCabin9 and the cabin 9 serial box
    ''' and labels. The literal "9" appears in three places and all of them must stay in step with
    ''' this cabin.
    ''' </summary>
    Private Sub LinkLblCabin9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin9.LinkClicked
        Try
            If (TimerCabin9.Enabled = False) Then
                ' EntryFrm is only preselected here; every other field on it is left for the user
                ' to fill in.
                EntryFrm.CBFormState.SelectedItem = "9"
                EntryFrm.ShowDialog()
                Return
            End If
        Catch ex As Exception
        End Try


        If (TimerCabin9.Enabled = True) Then
            Dim cmd As New OleDbCommand
            Dim Reader As OleDbDataReader
            Try
                If OleCn.State <> ConnectionState.Open Then
                    OleCn.ConnectionString = StrConnection()
                    OleCn.Open()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' TxtSnoCabin9 must hold the serial number saved when cabin 9's session started,
                ' because the lookup compares it as a Double for equality.
                cmd.Parameters.AddWithValue("@SerialNo", CDbl(TxtSnoCabin9.Text))
                cmd.Connection = OleCn
                Reader = cmd.ExecuteReader()

                If Reader.Read() Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    ' EntryFrm2's combo gets its Text set directly, whereas EntryFrm's combo is
                    ' set through SelectedItem.
                    LogoutFrm.CBFormState.Text = "9"
                    LogoutFrm.txtSerialNo.Text = UCase(Reader(0))
                    LogoutFrm.txtDate.Value = UCase(Reader(2))
                    LogoutFrm.txtName.Text = UCase(Reader(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Reader(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Reader(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin9.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin9.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "9"
                    EntryFrm.ShowDialog()
                End If
                ' This is reached only after either dialog has closed, so the connection is
                ' released once the user has finished with that form.
                OleCn.Close()
                Reader.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If

    End Sub


    ''' <summary>
    ''' Cabin 10 differs from the other handlers only in its controls and the "10" passed on to the
    ''' forms.
    ''' </summary>
    Private Sub LinkLblCabin10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin10.LinkClicked
        Try
            If (TimerCabin10.Enabled = False) Then
                EntryFrm.CBFormState.SelectedItem = "10"
                EntryFrm.ShowDialog()
                Return
            End If
        Catch ex As Exception
        End Try


        If (TimerCabin10.Enabled = True) Then
            Dim cmd As New OleDbCommand
            Dim Reader As OleDbDataReader
            Try
                If OleCn.State <> ConnectionState.Open Then
                    OleCn.ConnectionString = StrConnection()
                    OleCn.Open()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' A serial written with a decimal separator that differs from the current
                ' culture's can make CDbl fail or give a different number, and the lookup then
                ' misses.
                cmd.Parameters.AddWithValue("@SerialNo", CDbl(TxtSnoCabin10.Text))
                cmd.Connection = OleCn
                Reader = cmd.ExecuteReader()

                If Reader.Read() Then
                    Dim LogoutFrm As New EntryFrm2                        'just copy the text from login frm and invoice frm
                    LogoutFrm.WindowState = FormWindowState.Normal    'No need to show that fields again, just put that fields values in respective combos.
                    LogoutFrm.CBFormState.Text = "10"
                    LogoutFrm.txtSerialNo.Text = UCase(Reader(0))
                    ' The date column goes through UCase as text and is converted back when it is
                    ' assigned to txtDate.Value.
                    LogoutFrm.txtDate.Value = UCase(Reader(2))
                    LogoutFrm.txtName.Text = UCase(Reader(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Reader(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Reader(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin10.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin10.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "10"
                    ' After this dialog closes, execution continues to the Close calls below, and
                    ' nothing is logged out.
                    EntryFrm.ShowDialog()
                End If
                OleCn.Close()
                Reader.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cabin 11 has the same structure, keyed on TimerCabin11, TxtSnoCabin11 and its time and
    ''' duration labels.
    ''' </summary>
    Private Sub LinkLblCabin11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin11.LinkClicked
        Try
            If (TimerCabin11.Enabled = False) Then
                EntryFrm.CBFormState.SelectedItem = "11"
                EntryFrm.ShowDialog()
                Return
            End If
        Catch ex As Exception
        End Try

        If (TimerCabin11.Enabled = True) Then
            Dim cmd As New OleDbCommand
            Dim Reader As OleDbDataReader
            Try
                If OleCn.State <> ConnectionState.Open Then
                    OleCn.ConnectionString = StrConnection()
                    OleCn.Open()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' Changing the value type here changes how OLE DB compares it against the SerialNo
                ' column.
                cmd.Parameters.AddWithValue("@SerialNo", CDbl(TxtSnoCabin11.Text))
                cmd.Connection = OleCn
                Reader = cmd.ExecuteReader()

                If Reader.Read() Then
                    Dim LogoutFrm As New EntryFrm2                        'just copy the text from login frm and invoice frm
                    LogoutFrm.WindowState = FormWindowState.Normal    'No need to show that fields again, just put that fields values in respective combos.
                    LogoutFrm.CBFormState.Text = "11"
                    LogoutFrm.txtSerialNo.Text = UCase(Reader(0))
                    LogoutFrm.txtDate.Value = UCase(Reader(2))
                    LogoutFrm.txtName.Text = UCase(Reader(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Reader(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Reader(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin11.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin11.Text
                    ' The logout form gets copies of the values, so edits made in it do not change
                    ' this form's labels.
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "11"
                    ' The re-entry dialog reuses the default EntryFrm, which the not-running
                    ' branch above also opens.
                    EntryFrm.ShowDialog()

                End If
                OleCn.Close()
                Reader.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If

    End Sub


    ''' <summary>
    ''' Cabin 12 is the last handler of this set, and it follows the same two paths as cabins 8 to
    ''' 11.
    ''' </summary>
    Private Sub LinkLblCabin12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin12.LinkClicked
        Try
            If (TimerCabin12.Enabled = False) Then
                EntryFrm.CBFormState.SelectedItem = "12"
                EntryFrm.ShowDialog()
                Return
            End If
        Catch ex As Exception
        End Try


        If (TimerCabin12.Enabled = True) Then
            Dim cmd As New OleDbCommand
            Dim Reader As OleDbDataReader

            ' This open is repeated on every click while the timer runs, because each handler
            ' closes the connection when it finishes.
            Try
                If OleCn.State <> ConnectionState.Open Then
                    OleCn.ConnectionString = StrConnection()
                    OleCn.Open()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' TxtSnoCabin12 is read only in this branch, so its content matters only while
                ' TimerCabin12 is enabled.
                cmd.Parameters.AddWithValue("@SerialNo", CDbl(TxtSnoCabin12.Text))
                cmd.Connection = OleCn
                Reader = cmd.ExecuteReader()

                If Reader.Read() Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "12"
                    LogoutFrm.txtSerialNo.Text = UCase(Reader(0))
                    LogoutFrm.txtDate.Value = UCase(Reader(2))
                    LogoutFrm.txtName.Text = UCase(Reader(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Reader(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Reader(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin12.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin12.Text
                    ' Once the logout dialog closes, this handler does not read its result; any
                    ' changes to the timer or labels are left to that form.
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "12"
                    EntryFrm.ShowDialog()
                End If
                OleCn.Close()
                Reader.Close()
            Catch ex As Exception
                OleCn.Close()
                ' The exception text is shown to the user as-is and is not logged or rethrown, so
                ' the click ends here.
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If

    End Sub

End Class
