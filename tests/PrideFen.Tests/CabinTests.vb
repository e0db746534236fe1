''' <summary>
''' Check-in, check-out and the exit guard, from TimerFrm as a user runs them.
''' </summary>
Public Class CabinTests
    ''' <summary>
    ''' Checks a customer in on a free cabin through EntryFrm, with the serial number it proposes.
    ''' </summary>
    Friend Shared Sub CheckIn(ByVal timer As Global.PrideFen.TimerFrm, ByVal cabin As Integer, ByVal name As String)
        ' Answers the one EntryFrm window by typing only the name and pressing login, so the
        ' serial the form proposes is kept. The expected message list holds just the form's name,
        ' so a refusal box during a helper check-in fails the calling test there.
        Using dialogs As New Dialogs(Sub(window)
                                         Dim entry As Global.PrideFen.EntryFrm = window
                                         entry.txtName.Text = name
                                         entry.cmdLogin.PerformClick()
                                     End Sub)
            Ui.ClickLink(timer, "LinkLblCabin" & cabin)
            Assert.Equal({"EntryFrm"}, dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub CheckInOnAFreeCabinSavesTheRowAndStartsTheCabin()
        ' Serial 41 is present before TimerFrm opens, so the form's proposal can be checked
        ' against it.
        Ui.Run(Sub()
                   Db.Add(41, "01/12/2026", "RAJ")
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   Dim proposed As String = Nothing, cabin As String = Nothing
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim entry As Global.PrideFen.EntryFrm = window
                                                    proposed = entry.txtSerialNo.Text
                                                    cabin = entry.CBFormState.Text
                                                    entry.txtName.Text = "RAVI"
                                                    entry.cmdLogin.PerformClick()
                                                End Sub)
                       Ui.ClickLink(timer, "LinkLblCabin3")
                       Assert.Equal({"EntryFrm"}, dialogs.Messages)
                   End Using
                   ' The expected proposal is 42, one above the only stored serial 41. The
                   ' empty-table test below expects 1 in the same place.
                   Assert.Equal("42", proposed)
                   Assert.Equal("3", cabin)
                   Assert.Equal({"3", Today.ToString("dd/MM/yyyy"), "RAVI"}, Db.Row(42, "CabinNo,Dat,CustomerName"))
                   Assert.Equal("42", timer.TxtSnoCabin3.Text)
                   Assert.Equal("RAVI", timer.LblNameCabin3.Text)
                   ' The login time label is compared through TimeComparer, because the clock may
                   ' pass a second boundary between the click and this line.
                   Assert.Equal(Now.ToLongTimeString(), timer.LblTimeCabin3.Text, New TimeComparer)
                   Assert.True(timer.TimerCabin3.Enabled)
                   Ui.Pump(2100)
                   ' With 2100 passed to Pump, the duration label should lie between 1 and 3
                   ' seconds. The range allows for the cabin timer's tick not falling exactly on
                   ' whole seconds.
                   Assert.InRange(TimeSpan.Parse(timer.LblDurationCabin3.Text).TotalSeconds, 1, 3)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckInRefusesATakenSerialAndAnEmptyName()
        Ui.Run(Sub()
                   Db.Add(41, "01/12/2026", "RAJ")
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   ' One EntryFrm stays open for three attempts: a serial that is taken, then a
                   ' free serial with an empty name, then Cancel.
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim entry As Global.PrideFen.EntryFrm = window
                                                    entry.txtSerialNo.Text = "41"
                                                    entry.txtName.Text = "RAVI"
                                                    entry.cmdLogin.PerformClick()
                                                    entry.txtSerialNo.Text = "42"
                                                    entry.txtName.Text = ""
                                                    entry.cmdLogin.PerformClick()
                                                    Ui.Click(entry, "cmdCancel")
                                                End Sub, Dialogs.Ok, Dialogs.Ok)
                       Ui.ClickLink(timer, "LinkLblCabin3")
                       Assert.Equal({"EntryFrm", "PrideFen: SERIAL NO : Serial No is already exist. Please choose another one..... ", "Attention...: Please enter required (*) information...."}, dialogs.Messages)
                   End Using
                   ' Neither refused attempt adds a row, and Cancel leaves the cabin's timer
                   ' stopped.
                   Assert.Equal({"41"}, Db.Serials())
                   Assert.False(timer.TimerCabin3.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckInOnAnEmptyTableProposesSerialOne()
        Ui.Run(Sub()
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   CheckIn(timer, 20, "RAVI")
                   Assert.Equal({"20", "RAVI"}, Db.Row(1, "CabinNo,CustomerName"))
                   Assert.True(timer.TimerCabin20.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckOutOnABusyCabinSavesTheTimesAndAmountAndFreesTheCabin()
        Ui.Run(Sub()
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   ' Row 7 goes in after TimerFrm opens, and the check-in is still expected to
                   ' receive serial 8. This shows the proposal is worked out when the entry form
                   ' appears, not when TimerFrm loads.
                   Db.Add(7, "01/12/2026", "RAJ")
                   CheckIn(timer, 9, "RAVI")
                   Ui.Pump(1100)
                   Dim shown As String() = Nothing
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim checkout As Global.PrideFen.EntryFrm2 = window
                                                    ' The checkout form's boxes are captured before
                                                    ' anything is typed, so the test can check what the
                                                    ' form fills in itself. The captured values are
                                                    ' cabin, serial, name, date, login time and
                                                    ' duration.
                                                    shown = {checkout.CBFormState.Text, checkout.txtSerialNo.Text, checkout.txtName.Text, checkout.txtDate.Text, checkout.TxtLogin.Text, checkout.TxtDuration.Text}
                                                    checkout.TxtAmount.Text = "50"
                                                    checkout.cmdLogin.PerformClick()
                                                End Sub)
                       Ui.ClickLink(timer, "LinkLblCabin9")
                       Assert.Equal({"EntryFrm2"}, dialogs.Messages)
                   End Using
                   Dim login As String = shown(4)
                   Assert.Equal({"9", "8", "RAVI", Today.ToString("dd/MM/yyyy")}, shown.Take(4))
                   Assert.NotEqual("", shown(5))
                   Dim saved As String() = Db.Row(8, "LoginTime,LogoutTime,Duration,Amount")
                   ' The saved login time, duration and amount must equal what the form showed and
                   ' what was typed. The logout time is checked separately, against the clock.
                   Assert.Equal({login, shown(5), "50"}, {saved(0), saved(2), saved(3)})
                   Assert.Equal(Now.ToLongTimeString(), saved(1), New TimeComparer)
                   Assert.False(timer.TimerCabin9.Enabled)
                   Assert.Equal({"", "", "", ""}, {timer.TxtSnoCabin9.Text, timer.LblNameCabin9.Text, timer.LblTimeCabin9.Text, timer.LblDurationCabin9.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckOutRefusesAnEmptyRequiredBoxAndClearAndCloseLeaveTheCabinRunning()
        Ui.Run(Sub()
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   Db.Add(1, "01/12/2026", "RAJ")
                   CheckIn(timer, 14, "RAVI")
                   Dim cleared As String() = Nothing
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim checkout As Global.PrideFen.EntryFrm2 = window
                                                    checkout.TxtAmount.Text = "50"
                                                    ' Emptying the prefilled logout box makes a required
                                                    ' field blank, so the login click is expected to be
                                                    ' refused.
                                                    checkout.txtLogout.Text = ""
                                                    checkout.cmdLogin.PerformClick()
                                                    Ui.Click(checkout, "cmdClear")
                                                    cleared = {checkout.txtSerialNo.Text, checkout.txtName.Text, checkout.TxtLogin.Text, checkout.txtLogout.Text, checkout.TxtDuration.Text, checkout.TxtAmount.Text}
                                                    Ui.Click(checkout, "cmdCancel")
                                                End Sub, Dialogs.Ok)
                       Ui.ClickLink(timer, "LinkLblCabin14")
                       Assert.Equal({"EntryFrm2", "Attention...: Please enter required (*) information...."}, dialogs.Messages)
                   End Using
                   ' Clear keeps the serial "2" and empties the other five boxes.
                   Assert.Equal({"2", "", "", "", "", ""}, cleared)
                   ' Cancel after the refusal saves nothing, so row 2's checkout columns stay
                   ' empty and cabin 14 keeps running.
                   Assert.Equal({"", "", ""}, Db.Row(2, "LogoutTime,Duration,Amount"))
                   Assert.True(timer.TimerCabin14.Enabled)
                   Assert.Equal("RAVI", timer.LblNameCabin14.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckOutShowsEmptyColumnsBlankAndReleasesTheConnectionAfterAnError()
        Ui.Run(Sub()
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   Db.Add(1, "01/12/2026", "RAJ")
                   CheckIn(timer, 2, "RAVI")
                   CheckIn(timer, 13, "SITA")
                   ' Null ID_Proof and Particular on serial 2 are expected to show as blank boxes,
                   ' not to fail.
                   Db.Execute("Update Table1 set ID_Proof = Null, Particular = Null where SerialNo = 2")
                   ' A Null Dat on serial 3 is expected to make the checkout of cabin 13 end in
                   ' the User-Logout error message instead of a form.
                   Db.Execute("Update Table1 set Dat = Null where SerialNo = 3")
                   Dim shown As String() = Nothing
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim checkout As Global.PrideFen.EntryFrm2 = window
                                                    shown = {checkout.txtName.Text, checkout.TxtIDProof.Text, checkout.TxtParticular.Text}
                                                    Ui.Click(checkout, "cmdCancel")
                                                End Sub, Dialogs.Ok)
                       Ui.ClickLink(timer, "LinkLblCabin2")
                       Ui.ClickLink(timer, "LinkLblCabin13")
                       Assert.Equal("EntryFrm2", dialogs.Messages(0))
                       Assert.StartsWith("User-Logout Error:: ", dialogs.Messages(1))
                   End Using
                   Assert.Equal({"RAVI", "", ""}, shown)
                   Assert.Equal(ConnectionState.Closed, Global.PrideFen.Module1.OleCn.State)
                   Assert.True(timer.TimerCabin13.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintOnTheCheckoutFormShowsItsRecordInTheReportsWindow()
        Ui.Run(Sub()
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   Db.Add(1, "01/12/2026", "RAJ")
                   CheckIn(timer, 5, "RAVI")
                   Using dialogs As New Dialogs(Sub(window)
                                                    ' The handler is given the window untyped, so it
                                                    ' reaches the print link and Cancel by control name.
                                                    Ui.ClickLink(window, "LinkLabel2")
                                                    Ui.Click(window, "cmdCancel")
                                                End Sub)
                       Ui.ClickLink(timer, "LinkLblCabin5")
                       Assert.Equal({"EntryFrm2"}, dialogs.Messages)
                   End Using
                   Dim reports = Ui.Forms.Reports
                   Assert.True(reports.Visible)
                   Assert.Equal({"2"}, Ui.Column(reports.CrystalReportViewer1, "SerialNo"))
                   Assert.Equal({"RAVI"}, Ui.Column(reports.CrystalReportViewer1, "CustomerName"))
               End Sub)
    End Sub

    <Fact>
    Public Sub CloseIsRefusedWhileACabinRuns()
        Ui.Run(Sub()
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   Db.Add(1, "01/12/2026", "RAJ")
                   CheckIn(timer, 1, "RAVI")
                   ' Dialogs receives no window handler here, only one Ok for the expected refusal
                   ' message.
                   Using dialogs As New Dialogs(Dialogs.Ok)
                       Ui.Click(timer, "cmdClose")
                       Assert.Equal({"Attention...: Please Logout all users before exit...."}, dialogs.Messages)
                   End Using
                   ' The refused close must leave TimerFrm both undisposed and on screen.
                   Assert.False(timer.IsDisposed)
                   Assert.True(timer.Visible)
               End Sub)
    End Sub
End Class

''' <summary>
''' Two long times are equal when they lie within two seconds of each other.
''' </summary>
Friend Class TimeComparer
    Implements IEqualityComparer(Of String)

    ''' <summary>
    ''' Two times count as equal when they are at most 2 seconds apart. For example, 10:00:01 and
    ''' 10:00:03 match, but 10:00:01 and 10:00:04 do not. Text that Date.Parse cannot read throws
    ''' instead of returning False.
    ''' </summary>
    Public Overloads Function Equals(ByVal x As String, ByVal y As String) As Boolean Implements IEqualityComparer(Of String).Equals
        Return Math.Abs((Date.Parse(x) - Date.Parse(y)).TotalSeconds) <= 2
    End Function

    ''' <summary>
    ''' Every string gets the same hash. Times within two seconds of each other can fall on
    ''' different seconds, so any hash built from the value could split a matching pair and skip
    ''' Equals.
    ''' </summary>
    Public Overloads Function GetHashCode(ByVal obj As String) As Integer Implements IEqualityComparer(Of String).GetHashCode
        Return 0
    End Function
End Class
