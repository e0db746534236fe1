' Handles clicks on the link labels for cabins 13 to 17, with one handler per cabin that differ
' only in the cabin number and the controls they read. Whether a cabin's timer is enabled decides
' what a click does. When the timer is off, the click opens EntryFrm preset to that cabin to start
' a session. When it is on, the handler opens the shared OleCn connection through StrConnection()
' if needed, reads the Table1 row whose SerialNo matches the cabin's serial text box, and shows a
' new EntryFrm2 filled with that row, the cabin's login time, the current time as logout and the
' cabin's duration label. The connection is closed after each lookup, so the next click reopens
' it.
Imports System.Data.OleDb
Partial Public Class TimerFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cabin 13's click handler. The same steps repeat below for cabins 14 to 17, so a change to
    ''' one usually has to be copied to all five.
    ''' </summary>
    Private Sub LinkLblCabin13_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin13.LinkClicked
        ' Any exception while preparing or showing the entry form is swallowed by the empty Catch.
        ' Control then reaches the in-use test below, which finds the timer still off and does
        ' nothing.
        Try
            If TimerCabin13.Enabled = False Then
                ' The cabin number is set as the combo's selected item before the modal form is
                ' shown, so EntryFrm opens with that cabin chosen.
                EntryFrm.CBFormState.SelectedItem = "13"
                EntryFrm.ShowDialog()
                ' Leaving here means the database lookup below never runs for a cabin whose timer
                ' is off.
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        If TimerCabin13.Enabled = True Then
            Dim Cmd As New OleDbCommand
            Dim Dtr As OleDbDataReader
            Try
                With OleCn
                    ' The connection is opened only when it is not already open, so an open
                    ' connection is reused. A failed open is only reported here; the query below
                    ' then raises its own error, which the second Catch reports.
                    If .State <> ConnectionState.Open Then
                        .ConnectionString = StrConnection()
                        .Open()
                    End If
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Try
                ' OleDb binds parameters by position to each ?, so the name passed below plays no
                ' part in matching. The single added parameter fills the single placeholder.
                Cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                ' The serial number is taken as text from the cabin's box. For example, "57"
                ' selects the row whose SerialNo is 57.
                Cmd.Parameters.AddWithValue("@SerialNo", TxtSnoCabin13.Text)
                Cmd.Connection = OleCn
                Dtr = Cmd.ExecuteReader
                ' Only the first matching row is read; any further rows with the same SerialNo are
                ' ignored.
                If Dtr.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    ' The cabin number on the logout form comes from this literal, not from column
                    ' 1 (CabinNo), which is selected but never copied.
                    LogoutFrm.CBFormState.Text = "13"
                    LogoutFrm.txtSerialNo.Text = UCase(Dtr(0))
                    LogoutFrm.txtDate.Value = UCase(Dtr(2))
                    LogoutFrm.txtName.Text = UCase(Dtr(3))
                    ' Columns 4 and 5 go through ToString, so a DBNull value becomes an empty
                    ' string before UCase. Columns 0, 2 and 3 are passed to UCase as read.
                    LogoutFrm.TxtIDProof.Text = UCase(Dtr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Dtr(5).ToString)
                    ' Login time and duration come from this form's cabin labels, not from the
                    ' database. Logout is the current time as long-time text, for example
                    ' "11:05:30 AM" under a US culture.
                    LogoutFrm.TxtLogin.Text = LblTimeCabin13.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin13.Text
                    ' A fresh EntryFrm2 is created for each click and shown modally, so the
                    ' handler waits here until it closes before the connection is closed.
                    LogoutFrm.ShowDialog()
                Else
                    ' Reached when no row has this serial number, for example after the record was
                    ' removed; the user is sent back to EntryFrm to enter the cabin's details
                    ' again.
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "13"
                    EntryFrm.ShowDialog()
                End If
                ' The connection is closed on both branches, so the next click goes through the
                ' open step with the connection string again.
                OleCn.Close()
                Dtr.Close()
            Catch ex As Exception
                ' On any lookup or display error only the connection is closed, because the reader
                ' may never have been created.
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Cabin 14 follows the same flow as cabin 13, reading TxtSnoCabin14, LblTimeCabin14 and
    ''' LblDurationCabin14 and passing "14" to both entry forms.
    ''' </summary>
    Private Sub LinkLblCabin14_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin14.LinkClicked
        Try
            If TimerCabin14.Enabled = False Then
                EntryFrm.CBFormState.SelectedItem = "14"
                EntryFrm.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        ' Reached after the first block either when the timer was on or when the entry form threw;
        ' in the second case this test is false and the click ends quietly.
        If TimerCabin14.Enabled = True Then
            Dim Cmd As New OleDbCommand
            Dim Dtr As OleDbDataReader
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
                Cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                Cmd.Parameters.AddWithValue("@SerialNo", TxtSnoCabin14.Text)
                Cmd.Connection = OleCn
                ' If the open above failed, the exception surfaces here and is shown under the
                ' logout error caption instead of stopping the handler.
                Dtr = Cmd.ExecuteReader
                If Dtr.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "14"
                    LogoutFrm.txtSerialNo.Text = UCase(Dtr(0))
                    LogoutFrm.txtDate.Value = UCase(Dtr(2))
                    LogoutFrm.txtName.Text = UCase(Dtr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Dtr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Dtr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin14.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin14.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "14"
                    EntryFrm.ShowDialog()
                End If
                OleCn.Close()
                Dtr.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Cabin 15 uses the same steps, with its own timer, serial box and labels and the literal
    ''' "15".
    ''' </summary>
    Private Sub LinkLblCabin15_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin15.LinkClicked
        Try
            If TimerCabin15.Enabled = False Then
                EntryFrm.CBFormState.SelectedItem = "15"
                EntryFrm.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        If TimerCabin15.Enabled = True Then
            Dim Cmd As New OleDbCommand
            Dim Dtr As OleDbDataReader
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
                ' The query names its columns explicitly, so the reader indexes 0 to 5 below
                ' depend on this column order.
                Cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                Cmd.Parameters.AddWithValue("@SerialNo", TxtSnoCabin15.Text)
                Cmd.Connection = OleCn
                Dtr = Cmd.ExecuteReader
                If Dtr.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    ' EntryFrm2 receives the cabin through its combo's Text, while EntryFrm
                    ' receives it through SelectedItem.
                    LogoutFrm.CBFormState.Text = "15"
                    LogoutFrm.txtSerialNo.Text = UCase(Dtr(0))
                    LogoutFrm.txtDate.Value = UCase(Dtr(2))
                    LogoutFrm.txtName.Text = UCase(Dtr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Dtr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Dtr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin15.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin15.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "15"
                    EntryFrm.ShowDialog()
                End If
                OleCn.Close()
                Dtr.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Cabin 16 uses the same steps, with TimerCabin16, TxtSnoCabin16 and the cabin 16 labels and
    ''' the literal "16".
    ''' </summary>
    Private Sub LinkLblCabin16_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin16.LinkClicked
        Try
            If TimerCabin16.Enabled = False Then
                EntryFrm.CBFormState.SelectedItem = "16"
                EntryFrm.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        If TimerCabin16.Enabled = True Then
            Dim Cmd As New OleDbCommand
            Dim Dtr As OleDbDataReader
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
                Cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                Cmd.Parameters.AddWithValue("@SerialNo", TxtSnoCabin16.Text)
                Cmd.Connection = OleCn
                Dtr = Cmd.ExecuteReader
                If Dtr.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "16"
                    LogoutFrm.txtSerialNo.Text = UCase(Dtr(0))
                    LogoutFrm.txtDate.Value = UCase(Dtr(2))
                    LogoutFrm.txtName.Text = UCase(Dtr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Dtr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Dtr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin16.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    ' The duration shown is whatever the cabin's label held at the moment of the
                    ' click; nothing here computes it from login and logout.
                    LogoutFrm.TxtDuration.Text = LblDurationCabin16.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "16"
                    EntryFrm.ShowDialog()
                End If
                OleCn.Close()
                Dtr.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Cabin 17 uses the same steps, with TimerCabin17, TxtSnoCabin17 and the cabin 17 labels and
    ''' the literal "17".
    ''' </summary>
    Private Sub LinkLblCabin17_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin17.LinkClicked
        Try
            If TimerCabin17.Enabled = False Then
                EntryFrm.CBFormState.SelectedItem = "17"
                EntryFrm.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        If TimerCabin17.Enabled = True Then
            Dim Cmd As New OleDbCommand
            Dim Dtr As OleDbDataReader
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
                ' The same parameterized query is built anew for each click; the command is local
                ' and tied to the shared connection only for this lookup.
                Cmd.CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                Cmd.Parameters.AddWithValue("@SerialNo", TxtSnoCabin17.Text)
                Cmd.Connection = OleCn
                Dtr = Cmd.ExecuteReader
                If Dtr.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "17"
                    LogoutFrm.txtSerialNo.Text = UCase(Dtr(0))
                    LogoutFrm.txtDate.Value = UCase(Dtr(2))
                    LogoutFrm.txtName.Text = UCase(Dtr(3))
                    LogoutFrm.TxtIDProof.Text = UCase(Dtr(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(Dtr(5).ToString)
                    LogoutFrm.TxtLogin.Text = LblTimeCabin17.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = LblDurationCabin17.Text
                    ' While this dialog is open the click handler does not return, so other link
                    ' clicks on this form wait until it closes.
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "17"
                    ' This is the only path besides an initial idle cabin that opens EntryFrm, and
                    ' it runs while the cabin's timer is still enabled.
                    EntryFrm.ShowDialog()
                End If
                ' The connection is closed before the reader, in the same order as in the other
                ' cabins.
                OleCn.Close()
                Dtr.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
End Class
