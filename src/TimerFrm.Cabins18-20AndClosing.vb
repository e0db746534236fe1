' Handles the cabin 18 to 20 link clicks, the form's closing, the close and main-form buttons, and
' Enter-as-Tab key handling. A stopped cabin timer means the cabin is free, so its link opens the
' shared EntryFrm with that cabin preselected. A running timer means a session is open. In that
' case the cabin's serial number is looked up in Table1 through the shared OleCn connection, and a
' fresh EntryFrm2 is prefilled from the row and this form's time labels, then shown modally. Each
' timer's Enabled flag is the only state here that tells free from occupied, and closing is
' refused while any of the twenty flags is set.
Imports System.Data.OleDb

Partial Public Class TimerFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a new session or the logout of an open one for cabin 18, depending on TimerCabin18.
    ''' </summary>
    Private Sub LinkLblCabin18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin18.LinkClicked
        Try
            ' A disabled timer means no session is running. Exit Sub keeps control from falling
            ' into the logout branch below.
            If TimerCabin18.Enabled = False Then
                ' The default EntryFrm instance is reused, so the cabin number must be reselected
                ' on every call before it is shown.
                EntryFrm.CBFormState.SelectedItem = "18"
                EntryFrm.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        ' If the block above threw, control still reaches here, and this check alone decides
        ' whether logout runs.
        If TimerCabin18.Enabled = True Then
            Dim MainReader As Data.OleDb.OleDbDataReader
            Dim MainCmd As New OleDb.OleDbCommand

            Try
                With OleCn
                    ' OleCn is shared by all handlers, so it is opened only when not already open.
                    ' A failed open only shows a message, and the query below then fails into its
                    ' own catch.
                    If .State <> ConnectionState.Open Then
                        .ConnectionString = StrConnection()
                        .Open()
                    End If
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Try
                With MainCmd
                    ' The Item(n) reads below depend on this column order: 0 SerialNo, 2 Dat, 3
                    ' CustomerName, 4 ID_Proof, 5 Particular. CabinNo at index 1 is not read.
                    .CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                    ' OleDb binds ? placeholders by position, so the parameter name is ignored and
                    ' only the value from this cabin's serial box matters.
                    .Parameters.AddWithValue("?", TxtSnoCabin18.Text)
                    .Connection = OleCn
                    MainReader = .ExecuteReader
                End With
                ' Read returns False when no row has that serial number, which leads to the
                ' re-entry branch.
                If MainReader.Read Then
                    ' A new EntryFrm2 is built on each logout so that no fields are left over from
                    ' an earlier cabin.
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "18"
                    LogoutFrm.txtSerialNo.Text = UCase(MainReader.Item(0))
                    ' UCase yields a string, which VB converts to the picker's date on assignment.
                    LogoutFrm.txtDate.Value = UCase(MainReader.Item(2))
                    LogoutFrm.txtName.Text = UCase(MainReader.Item(3))
                    ' ToString turns a DBNull ID proof or particular into an empty string before
                    ' UCase.
                    LogoutFrm.TxtIDProof.Text = UCase(MainReader.Item(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(MainReader.Item(5).ToString)

                    ' Login time and duration come from this form's labels, not from the database.
                    ' The logout time is the current clock time.
                    LogoutFrm.TxtLogin.Text = Me.LblTimeCabin18.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = Me.LblDurationCabin18.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "18"
                    EntryFrm.ShowDialog()
                End If
                ' The connection is closed after each lookup, so the next handler reopens it with
                ' StrConnection.
                OleCn.Close()
                MainReader.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            'Don't allow to Logout before Enabling the Corresponding Timer....
        End If
    End Sub

    ''' <summary>
    ''' Same flow as cabin 18, using TimerCabin19, TxtSnoCabin19 and the cabin 19 labels.
    ''' </summary>
    Private Sub LinkLblCabin19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin19.LinkClicked
        Try
            If TimerCabin19.Enabled = False Then
                EntryFrm.CBFormState.SelectedItem = "19"
                EntryFrm.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        If TimerCabin19.Enabled = True Then
            Dim MainReader As Data.OleDb.OleDbDataReader
            Dim MainCmd As New OleDb.OleDbCommand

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
                With MainCmd
                    .CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                    .Parameters.AddWithValue("?", TxtSnoCabin19.Text)
                    .Connection = OleCn
                    MainReader = .ExecuteReader
                End With
                If MainReader.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "19"
                    LogoutFrm.txtSerialNo.Text = UCase(MainReader.Item(0))
                    LogoutFrm.txtDate.Value = UCase(MainReader.Item(2))
                    LogoutFrm.txtName.Text = UCase(MainReader.Item(3))
                    LogoutFrm.TxtIDProof.Text = UCase(MainReader.Item(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(MainReader.Item(5).ToString)

                    LogoutFrm.TxtLogin.Text = Me.LblTimeCabin19.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = Me.LblDurationCabin19.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "19"
                    EntryFrm.ShowDialog()
                End If

                OleCn.Close()
                MainReader.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            'Don't allow to Logout before Enabling the Corresponding Timer....
        End If
    End Sub

    ''' <summary>
    ''' Same flow as cabin 18, using TimerCabin20, TxtSnoCabin20 and the cabin 20 labels.
    ''' </summary>
    Private Sub LinkLblCabin20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblCabin20.LinkClicked
        Try
            If TimerCabin20.Enabled = False Then
                EntryFrm.CBFormState.SelectedItem = "20"
                EntryFrm.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        If TimerCabin20.Enabled = True Then
            Dim MainReader As Data.OleDb.OleDbDataReader
            Dim MainCmd As New OleDb.OleDbCommand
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
                With MainCmd
                    .CommandText = "select [SerialNo],[CabinNo],[Dat],[CustomerName],[ID_Proof],[Particular] from Table1 where SerialNo = ?"
                    .Parameters.AddWithValue("?", TxtSnoCabin20.Text)
                    .Connection = OleCn
                    MainReader = .ExecuteReader
                End With
                If MainReader.Read Then
                    Dim LogoutFrm As New EntryFrm2
                    LogoutFrm.WindowState = FormWindowState.Normal
                    LogoutFrm.CBFormState.Text = "20"
                    LogoutFrm.txtSerialNo.Text = UCase(MainReader.Item(0))
                    LogoutFrm.txtDate.Value = UCase(MainReader.Item(2))
                    LogoutFrm.txtName.Text = UCase(MainReader.Item(3))
                    LogoutFrm.TxtIDProof.Text = UCase(MainReader.Item(4).ToString)
                    LogoutFrm.TxtParticular.Text = UCase(MainReader.Item(5).ToString)

                    LogoutFrm.TxtLogin.Text = Me.LblTimeCabin20.Text
                    LogoutFrm.txtLogout.Text = Now.ToLongTimeString
                    LogoutFrm.TxtDuration.Text = Me.LblDurationCabin20.Text
                    LogoutFrm.ShowDialog()
                Else
                    MessageBox.Show("This user record is deleted. Please re-enter this user information", "Record Deleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EntryFrm.CBFormState.SelectedItem = "20"
                    EntryFrm.ShowDialog()
                End If

                OleCn.Close()
                MainReader.Close()
            Catch ex As Exception
                OleCn.Close()
                MessageBox.Show(ex.Message, "User-Logout Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            'Don't allow to Logout before Enabling the Corresponding Timer....
        End If
    End Sub

    ''' <summary>
    ''' Closing is cancelled while any cabin session runs. AnyTimerEnabled already shows the
    ''' warning, so no further message is needed here. An exception in the check is ignored and the
    ''' form closes.
    ''' </summary>
    Private Sub TimerFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If AnyTimerEnabled() = True Then
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Try
            ' The connection is closed before Close, so if FormClosing cancels because a session
            ' runs, OleCn stays closed until a handler reopens it.
            OleCn.Close()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' MainFrm is shown modally as its default instance, blocking this form until it is
            ' dismissed.
            MainFrm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Function AnyTimerEnabled() As Boolean
        ' VB's Or evaluates all twenty Enabled flags without short-circuiting. Any single running
        ' cabin makes the whole condition true.
        If TimerCabin1.Enabled = True Or TimerCabin2.Enabled = True Or TimerCabin3.Enabled = True Or TimerCabin4.Enabled = True Or TimerCabin5.Enabled = True Or TimerCabin6.Enabled = True Or _
        TimerCabin7.Enabled = True Or TimerCabin8.Enabled = True Or TimerCabin9.Enabled = True Or TimerCabin10.Enabled = True Or TimerCabin11.Enabled = True Or TimerCabin12.Enabled = True Or _
        TimerCabin13.Enabled = True Or TimerCabin14.Enabled = True Or TimerCabin15.Enabled = True Or TimerCabin16.Enabled = True Or TimerCabin17.Enabled = True Or TimerCabin18.Enabled = True Or TimerCabin19.Enabled = True Or TimerCabin20.Enabled = True Then
            ' The warning is raised inside the check itself, so a caller like FormClosing only
            ' acts on the result.
            MsgBox("Please Logout all users before exit....", MsgBoxStyle.Critical, "Attention...")
            ' When no timer runs, the function reaches End Function without a Return, and VB
            ' returns the Boolean default False.
            Return True
        End If
    End Function

    Private Sub TimerFrm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any key pressed with Ctrl held is suppressed, because SuppressKeyPress takes the Control
        ' flag directly.
        e.SuppressKeyPress = e.Control
        ' Enter is turned into a Tab keystroke, so focus moves to the next control instead of
        ' triggering a default action.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub
End Class
