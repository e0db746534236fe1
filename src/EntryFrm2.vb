Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class EntryFrm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSerialNo As System.Windows.Forms.TextBox
    Friend WithEvents txtDate As System.Windows.Forms.DateTimePicker
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents cmdCancel As System.Windows.Forms.Button
    Private WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdLogin As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtLogin As System.Windows.Forms.TextBox
    Private WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLogout As System.Windows.Forms.TextBox
    Private WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtDuration As System.Windows.Forms.TextBox
    Private WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    Dim Dst As Object
    Dim con As OleDb.OleDbConnection
    Dim myDA As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Proposes the next serial number by reading every serialno in Table1 through the shared OleCn
    ''' connection and writing one more than the largest into txtSerialNo.
    ''' </summary>
    Public Sub serialnogenerate()
        Try
            With OleCn
                If .State <> ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()
                End If
            End With
        Catch ex As Exception
            ' The error is only shown, and the method goes on to the query below.
            MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Runs even if opening failed above, so that error surfaces again here.
        Try
            Dim cmd As New OleDb.OleDbCommand("select serialno from Table1 ", OleCn)
            Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader()

            ' highest starts as Nothing and takes the raw cell value, so the first row always
            ' replaces it unless that row's value is 0 or less.
            Dim highest As Object
            Dim myNumb As Integer

            ' highest keeps the largest value, in whatever order the provider returns the rows.
            While reader.Read()
                If CDbl(reader.Item(0)) > CDbl(highest) Then highest = reader.Item(0)
            End While
            ' Proposes the highest value plus one, e.g. 41 gives "42". An empty table leaves
            ' highest Nothing, which CDbl reads as 0, giving "1". A fractional value such as 41.5
            ' fails TryParse and leaves the box unchanged.
            If Integer.TryParse(CDbl(highest) + 1, myNumb) Then
                Me.txtSerialNo.Text = myNumb.ToString

            End If
            ' The Finally block closes again, so the connection is also closed when the query or a
            ' conversion throws.
            OleCn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Auto Genrate Serial-No Error...")
        Finally
            OleCn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Called as a guard, so a True result should stop a save before anything reaches the database.
    ''' </summary>
    Private Function RequiredEntry() As Boolean

        ' True means a required field is blank. Otherwise the default False is returned. Amount is
        ' not required.
        If (txtSerialNo.Text = "") Or (txtName.Text = "") Or (txtDate.Text = "") Or (TxtLogin.Text = "") Or (txtLogout.Text = "") Or (TxtDuration.Text = "") Then
            MsgBox("Please enter required (*) information....", MsgBoxStyle.Critical, "Attention...")
            Return True
        End If
    End Function
    ''' <summary>
    ''' Has no declared return type, so it returns a boxed Boolean: True when any row in Dst's
    ''' Table1 has a SerialNo equal to the text in txtSerialNo.
    ''' </summary>
    Private Function SNoExist()
        Dim j As Integer
        Dim s1 As String
        Dim s2 As String
        s1 = txtSerialNo.Text
        j = 0
        ' Dst must already hold Table1, filled by SNoNavigation.
        Do While j <> Dst.Tables("Table1").rows.count()
            ' The cell value is turned into a String on assignment, so numeric serial numbers are
            ' compared in their text form.
            s2 = Dst.Tables("Table1").Rows(j)("SerialNo")
            ' Text comparison, so "7" and "07" count as different serial numbers.
            If s1 = s2 Then

                Return True
            End If
            j = j + 1
        Loop
        Return False
    End Function
    ''' <summary>
    ''' Loads Table1 from the Access file in the BackUp folder into Dst through con, which is
    ''' separate from OleCn, so that SNoExist has rows to search.
    ''' </summary>
    Private Sub SNoNavigation()
        Try
            OleCn.Close()

            ' The path comes from the running program's folder, so the database must sit in BackUp
            ' beside the executable.
            con.ConnectionString = "Provider=Microsoft.Ace.oledb.12.0; Data Source=" + My.Application.Info.DirectoryPath + "\BackUp\Printmaker11.Accdb;Persist Security Info=False"
            Select Case con.State
                Case ConnectionState.Closed
                Case Else
                    con.Open()
            End Select
            ' "order by 1" sorts on Table1's first column.
            myDA = New System.Data.OleDb.OleDbDataAdapter("SELECT * From Table1 order by 1", con)
            ' Filling an existing Table1 in the same Dst adds the rows again unless that table has
            ' a primary key.
            myDA.Fill(Dst, "Table1")
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Serial-No Error...")
        End Try
    End Sub
    ''' <summary>
    ''' Prints this form's record, as MainFrm's Print > Selected prints the selected one.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The Finally block restores the default cursor whether the report opens or fails.
        Me.Cursor = Cursors.WaitCursor
        Dim MyReport As New ReportDocument
        Dim myTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo
        Dim myConnectionInfo As New CrystalDecisions.Shared.ConnectionInfo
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
            ' Report1.rpt is loaded from the Reports folder beside the executable, and a missing
            ' file ends in the Print Report Error message.
            MyReport.Load(My.Application.Info.DirectoryPath + "\Reports\Report1.rpt")
            With myConnectionInfo
                .ServerName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                .DatabaseName = Application.StartupPath + "\BackUp\Printmaker11.Accdb"
                .UserID = ""
                .Password = ""
            End With
            ' Points every table in the report at the Access file, with blank credentials, before
            ' the report's data is replaced below.
            For Each myTable As Table In MyReport.Database.Tables
                myTableLogonInfo = myTable.LogOnInfo
                myTableLogonInfo.ConnectionInfo = myConnectionInfo
                myTable.ApplyLogOnInfo(myTableLogonInfo)
            Next

            ' OleDb matches "?" placeholders by position, so the name "@SerialNo" given below only
            ' labels the value.
            Dim cmd As New OleDb.OleDbCommand("Select SerialNo,CabinNo,Dat,CustomerName,ID_Proof,LoginTime,LogoutTime,Duration,Amount,Particular from Table1 where SerialNo = ?", OleCn)
            cmd.Parameters.AddWithValue("@SerialNo", txtSerialNo.Text)
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            ' Only rows whose SerialNo equals the box text are filled, so an unsaved or mistyped
            ' serial gives an empty report.
            da.Fill(ds, "Table1")
            ' The report takes its rows from this DataSet, not from its own database query.
            MyReport.SetDataSource(ds)

            ' Hides the viewer form's buttons and group box so that it only displays this one
            ' record.
            Reports.CrystalReportViewer1.ReportSource = MyReport
            Reports.GroupBox1.Visible = False
            Reports.cmdPrint.Visible = False
            Reports.cmdRefresh.Visible = False
            Reports.cmdExit.Visible = False
            Reports.Show()
            ' Closed only on success; the Finally block below resets just the cursor.
            OleCn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Report Error...")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
