' Saves the edited session record and frees its cabin slot on the timer screen. The login button
' opens the shared connection OleCn if needed, then updates the Table1 row whose SerialNo matches
' the form. If a row changed, it closes the connection, clears the TimerFrm cabin chosen by
' CBFormState and closes this form. Cancel and FormClosing also close OleCn. Load sets KeyPreview
' so the form-level KeyDown handler sees keys first, while each KeyPress handler rejects a fixed
' set of characters for one text box.
Imports System.Data.OleDb

Partial Public Class EntryFrm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TxtParticular As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its text picks which TimerFrm cabin is cleared after a save; only the exact strings "1" to
    ''' "20" match a branch.
    ''' </summary>
    Public WithEvents CBFormState As System.Windows.Forms.ComboBox
    Friend WithEvents TxtIDProof As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Writes every field back to the row identified by txtSerialNo, then resets that session's
    ''' cabin on TimerFrm.
    ''' </summary>
    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click

        ' When RequiredEntry returns True the handler stops before the connection is touched or
        ' anything is written.
        If RequiredEntry() = True Then Exit Sub
        Try
            With OleCn
                ' The connection is shared, so it is opened only when not already open, and its
                ' connection string is set from StrConnection just before opening.
                If Not .State = ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()
                End If
            End With
        Catch ex As Exception
            ' An open failure is only reported and the handler continues, so the update below then
            ' fails on the closed connection and is reported again under "Data Error".
            MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try

        Try
            ' OleDb binds parameters by position, not by name, so the Add calls below must follow
            ' the order of the @ markers in this text, with SerialNo last; reordering them would
            ' write values into the wrong columns.
            Dim Cmd As New OleDbCommand("Update Table1 Set Dat=@Dat,CustomerName=@CustomerName,ID_Proof=@ID_Proof,LoginTime=@LoginTime,LogoutTime=@LogoutTime,Duration=@Duration,Amount=@Amount,Particular=@Particular where SerialNo=@SerialNo ", OleCn)
            Dim DatParam As New OleDbParameter("@Dat", OleDbType.VarChar, 20)
            DatParam.Value = txtDate.Text
            Cmd.Parameters.Add(DatParam)

            Dim CusNameParam As New OleDbParameter("@CustomerName", OleDbType.VarChar, 255)
            CusNameParam.Value = txtName.Text
            Cmd.Parameters.Add(CusNameParam)

            Dim IDProofParam As New OleDbParameter("@ID_Proof", OleDbType.VarChar, 255)
            IDProofParam.Value = TxtIDProof.Text
            Cmd.Parameters.Add(IDProofParam)

            Dim LoginTimeParam As New OleDbParameter("@LoginTime", OleDbType.VarChar, 20)
            LoginTimeParam.Value = TxtLogin.Text
            Cmd.Parameters.Add(LoginTimeParam)

            Dim LogoutTimeParam As New OleDbParameter("@LogoutTime", OleDbType.VarChar, 20)
            LogoutTimeParam.Value = txtLogout.Text
            Cmd.Parameters.Add(LogoutTimeParam)

            Dim DurationParam As New OleDbParameter("@Duration", OleDbType.VarChar, 20)
            DurationParam.Value = TxtDuration.Text
            Cmd.Parameters.Add(DurationParam)

            Dim AmountParam As New OleDbParameter("@Amount", OleDbType.VarChar, 10)
            AmountParam.Value = TxtAmount.Text
            Cmd.Parameters.Add(AmountParam)

            Dim ParticularParam As New OleDbParameter("@Particular", OleDbType.VarChar, 255)
            ParticularParam.Value = TxtParticular.Text
            Cmd.Parameters.Add(ParticularParam)

            ' The serial number is an integer parameter, given the box's text.
            Dim SerialNoParam As New OleDbParameter("@SerialNo", OleDbType.Integer)
            ' The text is converted to an integer only when the command runs, so a non-numeric
            ' value raises an exception that the "Data Error" handler reports. Load makes this box
            ' read-only.
            SerialNoParam.Value = txtSerialNo.Text
            Cmd.Parameters.Add(SerialNoParam)

            ' ExecuteNonQuery returns the number of rows changed, and VB treats any nonzero count
            ' as True; for example, a serial number matching no row gives 0, which takes the
            ' "Record Addition Failed" branch.
            If Cmd.ExecuteNonQuery Then
                ' The connection is closed only on this success path; after a zero-row result or
                ' an exception it stays open until Cancel or FormClosing.
                OleCn.Close()

                ' Each branch clears the serial, name, time and duration of one cabin on TimerFrm,
                ' stops that cabin's timer and closes this form. If the text matches no branch,
                ' for example when it is empty, the row is still updated but no cabin is cleared
                ' and the form stays open.
                If CBFormState.Text = "1" Then
                    TimerFrm.TxtSnoCabin1.Text = ""
                    TimerFrm.LblNameCabin1.Text = ""
                    TimerFrm.LblTimeCabin1.Text = ""
                    ' Disabling the timer stops this cabin's ticks. Clearing the labels alone
                    ' would not stop them.
                    TimerFrm.TimerCabin1.Enabled = False
                    TimerFrm.LblDurationCabin1.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "2" Then
                    TimerFrm.TxtSnoCabin2.Text = ""
                    TimerFrm.LblNameCabin2.Text = ""
                    TimerFrm.LblTimeCabin2.Text = ""
                    TimerFrm.TimerCabin2.Enabled = False
                    TimerFrm.LblDurationCabin2.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "3" Then
                    TimerFrm.TxtSnoCabin3.Text = ""
                    TimerFrm.LblNameCabin3.Text = ""
                    TimerFrm.LblTimeCabin3.Text = ""
                    TimerFrm.TimerCabin3.Enabled = False
                    TimerFrm.LblDurationCabin3.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "4" Then
                    TimerFrm.TxtSnoCabin4.Text = ""
                    TimerFrm.LblNameCabin4.Text = ""
                    TimerFrm.LblTimeCabin4.Text = ""
                    TimerFrm.TimerCabin4.Enabled = False
                    TimerFrm.LblDurationCabin4.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "5" Then
                    TimerFrm.TxtSnoCabin5.Text = ""
                    TimerFrm.LblNameCabin5.Text = ""
                    TimerFrm.LblTimeCabin5.Text = ""
                    TimerFrm.TimerCabin5.Enabled = False
                    TimerFrm.LblDurationCabin5.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "6" Then
                    TimerFrm.TxtSnoCabin6.Text = ""
                    TimerFrm.LblNameCabin6.Text = ""
                    TimerFrm.LblTimeCabin6.Text = ""
                    TimerFrm.TimerCabin6.Enabled = False
                    TimerFrm.LblDurationCabin6.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "7" Then
                    TimerFrm.TxtSnoCabin7.Text = ""
                    TimerFrm.LblNameCabin7.Text = ""
                    TimerFrm.LblTimeCabin7.Text = ""
                    TimerFrm.TimerCabin7.Enabled = False
                    TimerFrm.LblDurationCabin7.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "8" Then
                    TimerFrm.TxtSnoCabin8.Text = ""
                    TimerFrm.LblNameCabin8.Text = ""
                    TimerFrm.LblTimeCabin8.Text = ""
                    TimerFrm.TimerCabin8.Enabled = False
                    TimerFrm.LblDurationCabin8.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "9" Then
                    TimerFrm.TxtSnoCabin9.Text = ""
                    TimerFrm.LblNameCabin9.Text = ""
                    TimerFrm.LblTimeCabin9.Text = ""
                    TimerFrm.TimerCabin9.Enabled = False
                    TimerFrm.LblDurationCabin9.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "10" Then
                    TimerFrm.TxtSnoCabin10.Text = ""
                    TimerFrm.LblNameCabin10.Text = ""
                    TimerFrm.LblTimeCabin10.Text = ""
                    TimerFrm.TimerCabin10.Enabled = False
                    TimerFrm.LblDurationCabin10.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "11" Then
                    TimerFrm.TxtSnoCabin11.Text = ""
                    TimerFrm.LblNameCabin11.Text = ""
                    TimerFrm.LblTimeCabin11.Text = ""
                    TimerFrm.TimerCabin11.Enabled = False
                    TimerFrm.LblDurationCabin11.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "12" Then
                    TimerFrm.TxtSnoCabin12.Text = ""
                    TimerFrm.LblNameCabin12.Text = ""
                    TimerFrm.LblTimeCabin12.Text = ""
                    TimerFrm.TimerCabin12.Enabled = False
                    TimerFrm.LblDurationCabin12.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "13" Then
                    TimerFrm.TxtSnoCabin13.Text = ""
                    TimerFrm.LblNameCabin13.Text = ""
                    TimerFrm.LblTimeCabin13.Text = ""
                    TimerFrm.TimerCabin13.Enabled = False
                    TimerFrm.LblDurationCabin13.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "14" Then
                    TimerFrm.TxtSnoCabin14.Text = ""
                    TimerFrm.LblNameCabin14.Text = ""
                    TimerFrm.LblTimeCabin14.Text = ""
                    TimerFrm.TimerCabin14.Enabled = False
                    TimerFrm.LblDurationCabin14.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "15" Then
                    TimerFrm.TxtSnoCabin15.Text = ""
                    TimerFrm.LblNameCabin15.Text = ""
                    TimerFrm.LblTimeCabin15.Text = ""
                    TimerFrm.TimerCabin15.Enabled = False
                    TimerFrm.LblDurationCabin15.Text = ""

                    Me.Close()


                ElseIf CBFormState.Text = "16" Then
                    TimerFrm.TxtSnoCabin16.Text = ""
                    TimerFrm.LblNameCabin16.Text = ""
                    TimerFrm.LblTimeCabin16.Text = ""
                    TimerFrm.TimerCabin16.Enabled = False
                    TimerFrm.LblDurationCabin16.Text = ""

                    Me.Close()


                ElseIf CBFormState.Text = "17" Then
                    TimerFrm.TxtSnoCabin17.Text = ""
                    TimerFrm.LblNameCabin17.Text = ""
                    TimerFrm.LblTimeCabin17.Text = ""
                    TimerFrm.TimerCabin17.Enabled = False
                    TimerFrm.LblDurationCabin17.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "18" Then
                    TimerFrm.TxtSnoCabin18.Text = ""
                    TimerFrm.LblNameCabin18.Text = ""
                    TimerFrm.LblTimeCabin18.Text = ""
                    TimerFrm.TimerCabin18.Enabled = False
                    TimerFrm.LblDurationCabin18.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "19" Then
                    TimerFrm.TxtSnoCabin19.Text = ""
                    TimerFrm.LblNameCabin19.Text = ""
                    TimerFrm.LblTimeCabin19.Text = ""
                    TimerFrm.TimerCabin19.Enabled = False
                    TimerFrm.LblDurationCabin19.Text = ""

                    Me.Close()

                ElseIf CBFormState.Text = "20" Then
                    TimerFrm.TxtSnoCabin20.Text = ""
                    TimerFrm.LblNameCabin20.Text = ""
                    TimerFrm.LblTimeCabin20.Text = ""
                    TimerFrm.TimerCabin20.Enabled = False
                    TimerFrm.LblDurationCabin20.Text = ""

                    ' The branch for cabin 20 is the last; no cabin above 20 is handled.
                    Me.Close()

                End If

            Else
                ' Reached only when the update matched no row, since exceptions go to the handler
                ' below.
                MsgBox("Record Addition Failed ", MsgBoxStyle.Critical, "Addition Failed")
            End If

        Catch ex As Exception
            ' Catches parameter conversion and database errors alike, leaving the form open with
            ' its entries so they can be retried.
            MessageBox.Show(ex.Message, "Data Error")

            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Leaves without saving. Closing the connection here and again in FormClosing causes no error,
    ''' because closing an already closed OleDbConnection does nothing, and any exception is
    ''' ignored.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            OleCn.Close()
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs on every close path, including the Me.Close calls after a save, so the shared
    ''' connection is always released when this form goes away.
    ''' </summary>
    Private Sub EntryFrm2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            OleCn.Close()
            Me.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub EntryFrm2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any key pressed with Ctrl held is suppressed before it reaches the focused box, so Ctrl
        ' shortcuts such as Ctrl+V paste do not work in this form.
        e.SuppressKeyPress = e.Control
        ' Enter becomes Tab, moving focus to the next control. This works from any box because
        ' Load sets KeyPreview.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub EntryFrm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without KeyPreview the form-level KeyDown handler would not receive keys typed into
        ' child controls.
        Me.KeyPreview = True
        txtSerialNo.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Rejects lowercase letters and the listed symbols. Uppercase letters, digits, space and comma
    ''' are not listed and pass; for example "a" is found at index 0 and dropped, while "A" gives -1
    ''' and is accepted.
    ''' </summary>
    Private Sub txtSerialNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerialNo.KeyPress
        Dim alpha As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-+={[}]:;'.><?|/\.!"
        ' Backspace is exempt so deleting always works, whatever the list contains.
        If Not e.KeyChar = ControlChars.Back Then
            If Not alpha.IndexOf(e.KeyChar) = -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rejects digits and the listed symbols, so letters, space, period, comma and apostrophe are
    ''' still accepted in a name.
    ''' </summary>
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        Dim num As String = "1234567890~`@#$%^&*()_-+={[}]:;!><?/|\"
        If Not e.KeyChar = ControlChars.Back Then
            If Not num.IndexOf(e.KeyChar) = -1 Then
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the same list as the serial number box. The period is listed, so typing 12.50 stops at
    ''' the dot and leaves 1250, while the comma is not listed and passes.
    ''' </summary>
    Private Sub TxtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtAmount.KeyPress
        Dim num As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-+={[}]:;'.><?|/\.!"
        If Not e.KeyChar = ControlChars.Back Then
            If Not num.IndexOf(e.KeyChar) = -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The list leaves out a, m, p, colon and period, so a time such as 10:30 pm can be typed.
    ''' Digits, space, comma-free text and uppercase letters also pass.
    ''' </summary>
    Private Sub TxtLogin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLogin.KeyPress
        Dim num As String = "bcdefghijklnoqrstuvwxyz~`@#$%^&*()_-+={[}];'><?|/\,!"
        If Not e.KeyChar = ControlChars.Back Then
            If Not num.IndexOf(e.KeyChar) = -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as TxtLogin, so both time boxes accept the same characters.
    ''' </summary>
    Private Sub txtLogout_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLogout.KeyPress
        Dim num As String = "bcdefghijklnoqrstuvwxyz~`@#$%^&*()_-+={[}];'><?|/\,!"
        If Not e.KeyChar = ControlChars.Back Then
            If Not num.IndexOf(e.KeyChar) = -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the time boxes, so a duration typed as 1:30 is allowed.
    ''' </summary>
    Private Sub TxtDuration_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDuration.KeyPress
        Dim num As String = "bcdefghijklnoqrstuvwxyz~`@#$%^&*()_-+={[}];'><?|/\,!"
        If Not e.KeyChar = ControlChars.Back Then
            If Not num.IndexOf(e.KeyChar) = -1 Then
                e.Handled = True
            End If
        End If

    End Sub

End Class
