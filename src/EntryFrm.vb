' Records a new customer entry. It proposes the next serial number from the database and checks
' the form. It then inserts a row into Table1 and passes the serial number and name to a cabin
' slot on TimerFrm. Reads go through the form's own connection con into the DataSet Dst, which
' SNoNavigation refills before each serial proposal and each duplicate check. The insert goes
' through the shared OleCn connection, opened with StrConnection(). Key handlers turn Enter into
' Tab and filter characters typed into the serial and name boxes.
Imports System.Data.OleDb
Public Class EntryFrm

    ''' <summary>
    ''' Dst has no As clause, so it is typed Object. Every member access on it, such as the
    ''' lowercase .rows, is late-bound and is checked only at run time. Dst lives as long as the
    ''' form and is filled into its "Table1" table by SNoNavigation. Only that method uses con.
    ''' </summary>
    Dim Dst = New DataSet, con As New OleDbConnection
    ''' <summary>
    ''' Replaced by a new adapter on every SNoNavigation call.
    ''' </summary>
    Dim myDA As OleDbDataAdapter

    ''' <summary>
    ''' Closes the shared OleCn before disposing the form. Any exception is discarded, and if Close
    ''' throws, Dispose is skipped.
    ''' </summary>
    Private Sub EntryFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            OleCn.Close()
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview, set in Load, makes the form see keys before the focused control. Any key pressed
    ''' while Ctrl is held has its KeyPress suppressed, which also marks it handled, so Ctrl
    ''' combinations do not reach the text boxes.
    ''' </summary>
    Private Sub EntryFrm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        e.SuppressKeyPress = e.Control
        ' Enter is turned into Tab so the user moves to the next control in tab order. The Enter
        ' key itself is not suppressed here.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Order matters: serialnogenerate reloads Dst and writes the proposed serial before the user
    ''' types.
    ''' </summary>
    Private Sub EntryFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            serialnogenerate()
            txtName.Focus()
            ' Today is a Date, converted to text in the current culture's short date format. That
            ' text is what the insert later stores in the Dat column.
            txtDate.Text = Today
            ' Required for EntryFrm_KeyDown to receive keys typed into child controls.
            Me.KeyPreview = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The next serial number is the SerialNo of the last row plus one. With a last SerialNo of
    ''' "41", the string is converted to a number and added, giving 42. This relies on the ORDER BY
    ''' in SNoNavigation putting the largest number last. An empty table gives 1.
    ''' </summary>
    Public Sub serialnogenerate()
        ' Dst must be refreshed first, because the last row of Table1 is read from it.
        SNoNavigation()
        Dim serialno As Object
        Dim count As Integer = 0
        Try
            ' When the table is empty, count is -1 and there is no last row.
            count = Dst.Tables("Table1").rows.count - 1
            ' If the last SerialNo text is not numeric, the addition throws. The Catch below then
            ' shows the message and leaves txtSerialNo unchanged.
            If count = -1 Then serialno = 1 Else serialno = Dst.Tables("Table1").Rows(count)("SerialNo").ToString + 1
            txtSerialNo.Text = serialno
        Catch ex As Exception
            ' Reaching this handler means no serial was proposed. The user can still type one, and
            ' cmdLogin_Click will check it.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Auto Genrate Serial-No Error...")
        End Try
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which closes OleCn again and disposes the form.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            OleCn.Close()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns True when txtSerialNo.Text equals the SerialNo of some row in Dst's Table1. The
    ''' comparison is on exact strings, so "042" and "42" count as different. Callers must run
    ''' SNoNavigation first. An empty table returns False at once. With no As clause, the function
    ''' returns an Object holding a Boolean.
    ''' </summary>
    Private Function SNoExist()
        Dim no As String, i As Integer
        no = txtSerialNo.Text
        i = 0
        Do While i <> Dst.Tables("Table1").rows.count
            ' A null SerialNo cell cannot be assigned to a String and throws here. cmdLogin_Click
            ' catches that in its outer handler.
            Dim sname As String = Dst.Tables("Table1").Rows(i)("SerialNo")
            If no = sname Then
                Return (True)
            End If
            i += 1
        Loop
        Return (False)
    End Function

    ''' <summary>
    ''' True means the serial number, name or date is blank; the message has already been shown and
    ''' the caller must stop. When all three have text, the function ends without Return and yields
    ''' the Boolean default False. ID proof, particular and cabin are not checked.
    ''' </summary>
    Private Function RequiredEntry() As Boolean
        If txtSerialNo.Text = "" Or txtName.Text = "" Or txtDate.Text = "" Then
            MsgBox("Please enter required (*) information....", MsgBoxStyle.Critical, "Attention...")
            Return (True)
        End If
    End Function

    ''' <summary>
    ''' Loads every row of Table1, sorted by SerialNo, from Printmaker11.Accdb in the BackUp folder
    ''' under the executable's directory into Dst.
    ''' </summary>
    Private Sub SNoNavigation()
        Try
            ' Closing OleCn here means cmdLogin_Click must reopen it before inserting, which it
            ' does when its state is not Open.
            OleCn.Close()
            Me.con.ConnectionString = "Provider=Microsoft.Ace.oledb.12.0; Data Source=" + My.Application.Info.DirectoryPath + "\BackUp\Printmaker11.Accdb;Persist Security Info=False"
            If Me.con.State <> ConnectionState.Closed Then Me.con.Open()
            Me.myDA = New OleDbDataAdapter("SELECT * From Table1 order by SerialNo", Me.con)
            ' When the connection is closed, Fill opens it and closes it again afterwards. Rows
            ' are added to the existing Table1 in Dst, which is not cleared first.
            Me.myDA.Fill(Dst, "Table1")
            Me.con.Close()

        Catch ex As Exception
            ' A failure is only reported. Callers go on with whatever Dst already holds.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Serial-No Error...")
        End Try
    End Sub
    ''' <summary>
    ''' Saves the entry in a fixed order: required fields, a fresh reload of Dst, the duplicate
    ''' check, opening OleCn, the insert, then the hand-off to TimerFrm. Every early exit leaves the
    ''' form open with the user's input intact.
    ''' </summary>
    Private Sub cmdLogin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdLogin.Click
        Try
            If RequiredEntry() = True Then Exit Sub
            ' The reload lets the duplicate check see rows added since the form opened.
            SNoNavigation()
            If SNoExist() = True Then
                MsgBox("SERIAL NO : Serial No is already exist. Please choose another one..... ")
                txtSerialNo.Focus()
                Exit Sub
            End If
            ' SNoNavigation closed OleCn above, so it is normally reopened here. A failure is only
            ' reported; execution continues, and the insert below then fails inside its own Catch.
            Try
                With OleCn
                    If .State <> ConnectionState.Open Then
                        .ConnectionString = StrConnection()
                        .Open()
                    End If
                End With
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message, "Connection Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            End Try

            Try

                ' OleDb binds parameters by position, not by name. The Add calls below must
                ' therefore follow the VALUES order: SerialNo, CabinNo, Dat, CustomerName,
                ' ID_Proof, Particular.
                Dim strQuery As String, FrmOleDbParameterSerialNo, FrmOleDbParameterDate, FrmOleDbParameterCustomerName, FrmOleDbParameterParticular, FrmOleDbParameterIDProof, FrmOleDbParameterCabinNo As OleDbParameter
                strQuery = "insert into Table1 (SerialNo,CabinNo,Dat,CustomerName,ID_Proof,Particular) values (@SerialNo,@CabinNo,@Dat,@CustomerName,@ID_Proof,@Particular)"
                Dim Sqlcommand As New OleDbCommand(strQuery, OleCn)

                ' The (String, Object) constructor takes its second argument as the parameter's
                ' initial value, not its type. The next line replaces that value with text, so the
                ' type is inferred from a string.
                FrmOleDbParameterSerialNo = New OleDbParameter("@SerialNo", CObj(SqlDbType.BigInt))
                FrmOleDbParameterSerialNo.Value = txtSerialNo.Text
                Sqlcommand.Parameters.Add(FrmOleDbParameterSerialNo)

                FrmOleDbParameterCabinNo = New OleDbParameter("@CabinNo", CObj(SqlDbType.BigInt))
                ' CabinNo is the cabin selector's text, the same value that chooses the TimerFrm
                ' slot below.
                FrmOleDbParameterCabinNo.Value = CBFormState.Text
                Sqlcommand.Parameters.Add(FrmOleDbParameterCabinNo)

                ' The date goes in as text of up to 20 characters, exactly as shown in txtDate.
                FrmOleDbParameterDate = New OleDbParameter("@Dat", OleDbType.VarChar, 20)
                FrmOleDbParameterDate.Value = txtDate.Text
                Sqlcommand.Parameters.Add(FrmOleDbParameterDate)

                ' Name, ID proof and particular are each sent as text of up to 255 characters.
                FrmOleDbParameterCustomerName = New OleDbParameter("@CustomerName", OleDbType.VarChar, 255)
                FrmOleDbParameterCustomerName.Value = txtName.Text
                Sqlcommand.Parameters.Add(FrmOleDbParameterCustomerName)

                FrmOleDbParameterIDProof = New OleDbParameter("@ID_Proof", OleDbType.VarChar, 255)
                FrmOleDbParameterIDProof.Value = TxtIDProof.Text
                Sqlcommand.Parameters.Add(FrmOleDbParameterIDProof)

                FrmOleDbParameterParticular = New OleDbParameter("@Particular", OleDbType.VarChar, 255)
                FrmOleDbParameterParticular.Value = TxtParticular.Text
                Sqlcommand.Parameters.Add(FrmOleDbParameterParticular)

                ' ExecuteNonQuery returns the affected row count, which If converts to Boolean.
                ' One inserted row gives True; 0 goes to the failure message.
                If Sqlcommand.ExecuteNonQuery Then
                    OleCn.Close()
                    ' CBFormState.Text picks one of twenty cabin slots on TimerFrm, "1" to "20",
                    ' and each slot is handled the same way. If that cabin's timer is already
                    ' running, only the serial and name are replaced; the start time and timer are
                    ' kept. Otherwise the start time is stamped and the timer started. Example:
                    ' with "3" and TimerCabin3 stopped, TxtSnoCabin3 and LblNameCabin3 get the
                    ' values, LblTimeCabin3 gets Now as long time, and TimerCabin3 is enabled. Any
                    ' other text saves the row but leaves TimerFrm untouched and this form open.
                    If CBFormState.Text = "1" Then
                        If TimerFrm.TimerCabin1.Enabled = True Then
                            TimerFrm.TxtSnoCabin1.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin1.Text = txtName.Text
                            ' Closing raises FormClosing, which closes OleCn and disposes this
                            ' form.
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin1.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin1.Text = txtName.Text
                            ' The start time is kept only as long-time text on the label.
                            TimerFrm.LblTimeCabin1.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin1.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "2" Then
                        ' Cabin 2 follows the same running/stopped rule as cabin 1, with its own
                        ' controls.
                        If TimerFrm.TimerCabin2.Enabled = True Then
                            TimerFrm.TxtSnoCabin2.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin2.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin2.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin2.Text = txtName.Text
                            TimerFrm.LblTimeCabin2.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin2.Enabled = True
                            Me.Close()
                        End If

                    ElseIf CBFormState.Text = "3" Then
                        If TimerFrm.TimerCabin3.Enabled = True Then
                            TimerFrm.TxtSnoCabin3.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin3.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin3.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin3.Text = txtName.Text
                            TimerFrm.LblTimeCabin3.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin3.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "4" Then
                        If TimerFrm.TimerCabin4.Enabled = True Then
                            TimerFrm.TxtSnoCabin4.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin4.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin4.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin4.Text = txtName.Text
                            TimerFrm.LblTimeCabin4.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin4.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "5" Then
                        If TimerFrm.TimerCabin5.Enabled = True Then
                            TimerFrm.TxtSnoCabin5.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin5.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin5.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin5.Text = txtName.Text
                            TimerFrm.LblTimeCabin5.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin5.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "6" Then
                        If TimerFrm.TimerCabin6.Enabled = True Then
                            TimerFrm.TxtSnoCabin6.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin6.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin6.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin6.Text = txtName.Text
                            TimerFrm.LblTimeCabin6.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin6.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "7" Then
                        If TimerFrm.TimerCabin7.Enabled = True Then
                            TimerFrm.TxtSnoCabin7.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin7.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin7.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin7.Text = txtName.Text
                            TimerFrm.LblTimeCabin7.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin7.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "8" Then
                        If TimerFrm.TimerCabin8.Enabled = True Then
                            TimerFrm.TxtSnoCabin8.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin8.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin8.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin8.Text = txtName.Text
                            TimerFrm.LblTimeCabin8.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin8.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "9" Then
                        If TimerFrm.TimerCabin9.Enabled = True Then
                            TimerFrm.TxtSnoCabin9.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin9.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin9.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin9.Text = txtName.Text
                            TimerFrm.LblTimeCabin9.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin9.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "10" Then
                        ' Two-digit cabins compare whole strings, so "10" never matches the "1"
                        ' branch.
                        If TimerFrm.TimerCabin10.Enabled = True Then
                            TimerFrm.TxtSnoCabin10.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin10.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin10.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin10.Text = txtName.Text
                            TimerFrm.LblTimeCabin10.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin10.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "11" Then
                        If TimerFrm.TimerCabin11.Enabled = True Then
                            TimerFrm.TxtSnoCabin11.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin11.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin11.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin11.Text = txtName.Text
                            TimerFrm.LblTimeCabin11.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin11.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "12" Then
                        If TimerFrm.TimerCabin12.Enabled = True Then
                            TimerFrm.TxtSnoCabin12.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin12.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin12.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin12.Text = txtName.Text
                            TimerFrm.LblTimeCabin12.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin12.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "13" Then
                        If TimerFrm.TimerCabin13.Enabled = True Then
                            TimerFrm.TxtSnoCabin13.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin13.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin13.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin13.Text = txtName.Text
                            TimerFrm.LblTimeCabin13.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin13.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "14" Then
                        If TimerFrm.TimerCabin14.Enabled = True Then
                            TimerFrm.TxtSnoCabin14.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin14.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin14.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin14.Text = txtName.Text
                            TimerFrm.LblTimeCabin14.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin14.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "15" Then
                        If TimerFrm.TimerCabin15.Enabled = True Then
                            TimerFrm.TxtSnoCabin15.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin15.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin15.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin15.Text = txtName.Text
                            TimerFrm.LblTimeCabin15.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin15.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "16" Then
                        If TimerFrm.TimerCabin16.Enabled = True Then
                            TimerFrm.TxtSnoCabin16.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin16.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin16.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin16.Text = txtName.Text
                            TimerFrm.LblTimeCabin16.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin16.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "17" Then
                        If TimerFrm.TimerCabin17.Enabled = True Then
                            TimerFrm.TxtSnoCabin17.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin17.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin17.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin17.Text = txtName.Text
                            TimerFrm.LblTimeCabin17.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin17.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "18" Then
                        If TimerFrm.TimerCabin18.Enabled = True Then
                            TimerFrm.TxtSnoCabin18.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin18.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin18.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin18.Text = txtName.Text
                            TimerFrm.LblTimeCabin18.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin18.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "19" Then
                        If TimerFrm.TimerCabin19.Enabled = True Then
                            TimerFrm.TxtSnoCabin19.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin19.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin19.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin19.Text = txtName.Text
                            TimerFrm.LblTimeCabin19.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin19.Enabled = True
                            Me.Close()
                        End If
                    ElseIf CBFormState.Text = "20" Then
                        ' The last slot; there is no branch above "20".
                        If TimerFrm.TimerCabin20.Enabled = True Then
                            TimerFrm.TxtSnoCabin20.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin20.Text = txtName.Text
                            Me.Close()
                        Else
                            TimerFrm.TxtSnoCabin20.Text = txtSerialNo.Text
                            TimerFrm.LblNameCabin20.Text = txtName.Text
                            TimerFrm.LblTimeCabin20.Text = Now.ToLongTimeString
                            TimerFrm.TimerCabin20.Enabled = True
                            Me.Close()
                        End If
                    End If


                Else
                    ' Reached when no row was affected. OleCn stays open on this path until the
                    ' next SNoNavigation or FormClosing closes it.
                    MsgBox("Record Addition Failed ", MsgBoxStyle.Critical, "Addition Failed")
                    Exit Sub
                End If
            Catch ex As Exception
                ' Errors from the insert or the cabin hand-off, including those caused by a failed
                ' open above, end here. The form stays open.
                System.Windows.Forms.MessageBox.Show(ex.Message, "Data Error")
            End Try
        Catch ex As Exception
            ' Errors from validation, the reload or SNoExist end here, before any insert.
            System.Windows.Forms.MessageBox.Show(ex.Message, "Data Error")
        End Try
    End Sub
    ''' <summary>
    ''' Prepares a new entry. It clears the free-text fields, proposes a serial from a reloaded Dst,
    ''' and resets the date. The cabin selection is left as it is.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try
            txtName.Clear()
            TxtIDProof.Clear()
            TxtParticular.Clear()
            serialnogenerate()
            txtName.Focus()
            txtDate.Text = Today
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Blocks lowercase letters, the listed symbols and the added Chr(33) character. IndexOf
    ''' compares characters case-sensitively, so uppercase letters, spaces and anything not listed
    ''' are still accepted.
    ''' </summary>
    Private Sub txtSerialNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerialNo.KeyPress
        Dim strHolder As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-+={[}]:;'.><?|/\." + Chr(33)

        ' Backspace is always allowed, so the user can edit even after a blocked key.
        If e.KeyChar <> ControlChars.Back Then
            If strHolder.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True 'if a letter has been typed else accept the letter
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blocks digits and the listed symbols in the name box. Letters, spaces, periods, commas and
    ''' apostrophes pass because they are not in the list.
    ''' </summary>
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        Dim strHolder1 As String = "1234567890~`@#$%^&*()_-+={[}]:;!><?/|\"

        ' Backspace bypasses the filter, as in the serial box.
        If e.KeyChar <> ControlChars.Back Then
            If strHolder1.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

End Class
