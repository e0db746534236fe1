''' <summary>
''' The records window (MainFrm): browse, edit and the delete jobs.
''' </summary>
Public Class RecordsTests
    Private Shared Function Grid(ByVal main As Global.PrideFen.MainFrm) As DataGridView
        Return main.PrintmakerGridView
    End Function

    ''' <summary>
    ''' The record label and the serial of the selected row.
    ''' </summary>
    Private Shared Function Place(ByVal main As Global.PrideFen.MainFrm) As String
        ' Takes the first selected cell as the serial, so it relies on the selection leading with
        ' the SerialNo cell, and Item(0) throws when nothing is selected. "1 of 3 at 1" means the
        ' label reads 1 of 3 and serial 1 is selected.
        Return main.LblRecord.Text & " at " & main.PrintmakerGridView.SelectedCells.Item(0).Value.ToString()
    End Function

    Private Shared Function Buttons(ByVal main As Global.PrideFen.MainFrm) As Boolean()
        ' The flags come in the order First, Previous, Next, Last. On the first of three rows the
        ' window should give False, False, True, True, and on the last row the pattern flips.
        Return {"cmdFirst", "cmdPrevious", "cmdNext", "cmdLast"}.Select(Function(name) Ui.Member(Of Button)(main, name).Enabled).ToArray()
    End Function

    <Fact>
    Public Sub ShowDataBrowsesTheRecordsInSerialOrderAndCloseLeavesTheCabins()
        ' Serials 3 and 1 go in out of order and the cabin 4 check-in supplies serial 4. The
        ' grid's 1, 3, 4 therefore shows that the window sorts by serial.
        Ui.Run(Sub()
                   Db.Add(3, "01/12/2026", "SITA")
                   Db.Add(1, "01/12/2026", "RAJ")
                   Dim timer = Ui.Open(Ui.Forms.TimerFrm)
                   CabinTests.CheckIn(timer, 4, "RAVI")
                   Dim seen As New List(Of Object)
                   ' The timer window's Button1 shows MainFrm modally, so every read and click
                   ' happens in this step while its dialog loop runs. cmdClose ends that loop so
                   ' that Button1's click returns.
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim main As Global.PrideFen.MainFrm = window
                                                    seen.Add(Ui.Column(main.PrintmakerGridView, "SerialNo"))
                                                    seen.Add(Place(main))
                                                    seen.Add(Buttons(main))
                                                    ' From 1 of 3, Last goes to serial 4, Previous back
                                                    ' to serial 3, First to serial 1 and Next to serial
                                                    ' 3 again. The three Places after the second Buttons
                                                    ' are checked together through Skip(5).
                                                    Ui.Click(main, "cmdLast")
                                                    seen.Add(Place(main))
                                                    seen.Add(Buttons(main))
                                                    Ui.Click(main, "cmdPrevious")
                                                    seen.Add(Place(main))
                                                    Ui.Click(main, "cmdFirst")
                                                    seen.Add(Place(main))
                                                    Ui.Click(main, "cmdNext")
                                                    seen.Add(Place(main))
                                                    Ui.Click(main, "cmdClose")
                                                End Sub)
                       Ui.Click(timer, "Button1")
                       Assert.Equal({"MainFrm"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"1", "3", "4"}, seen(0))
                   Assert.Equal("1 of 3 at 1", seen(1))
                   Assert.Equal({False, False, True, True}, seen(2))
                   Assert.Equal("3 of 3 at 4", seen(3))
                   Assert.Equal({True, True, False, False}, seen(4))
                   Assert.Equal({"2 of 3 at 3", "1 of 3 at 1", "2 of 3 at 3"}, seen.Skip(5))
                   ' Closing the records window must leave the cabins running: the timer form is
                   ' still the default instance and visible, and cabin 4 keeps its serial, name
                   ' and enabled timer.
                   Assert.True(Ui.Forms.TimerFrm Is timer AndAlso timer.Visible)
                   Assert.Equal({"4", "RAVI"}, {timer.TxtSnoCabin4.Text, timer.LblNameCabin4.Text})
                   Assert.True(timer.TimerCabin4.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Opens the records window on four rows, the second of them selected.
    ''' </summary>
    Friend Shared Function OpenOnFourRows() As Global.PrideFen.MainFrm
        ' Insertion order and date order differ (15/12/2026, 05/01/2027, 30/11/2026, 20/12/2026,
        ' day first), so the date tests can tell a date comparison from a text one. Only serials 1
        ' and 2 get amounts.
        Db.Add(1, "15/12/2026", "RAVI KUMAR", "3", "40")
        Db.Add(2, "05/01/2027", "SITA", "6", "60")
        Db.Add(3, "30/11/2026", "KIRAN", "2")
        Db.Add(4, "20/12/2026", "MOHAN", "8")
        Dim main = Ui.Open(Ui.Forms.MainFrm)
        ' Next moves from the first row to the second, serial 2, which is the row that Edit,
        ' Delete Selected and Print Selected act on.
        Ui.Click(main, "cmdNext")
        Return main
    End Function

    <Fact>
    Public Sub RefreshReloadsTheRowsAndEndsMarking()
        Ui.Run(Sub()
                   Dim main = OpenOnFourRows()
                   ' The first click on Print's Multiple enters marking, which renames the item;
                   ' Refresh must then undo it.
                   main.MultipleToolStripMenuItemPrint.PerformClick()
                   Assert.Equal("Print Selected Records", main.MultipleToolStripMenuItemPrint.Text)
                   ' Serial 5 is written behind the open window, so only a reload from Table1 can
                   ' bring it into the grid.
                   Db.Add(5, "01/12/2026", "GOPAL")
                   Ui.Click(main, "cmdRefresh")
                   Assert.Equal({"1", "2", "3", "4", "5"}, Ui.Column(Grid(main), "SerialNo"))
                   ' Refresh also ends marking. SerialNo is the first column again, the first row
                   ' is selected, both Multiple captions are restored, and Edit and the Selected
                   ' items are enabled.
                   Assert.Equal("SerialNo", Grid(main).Columns(0).HeaderText)
                   Assert.Equal("1 of 5 at 1", Place(main))
                   Assert.Equal({"Multiple", "Multiple"}, {main.MultipleToolStripMenuItemPrint.Text, main.MultipleToolStripMenuItemDelete.Text})
                   Assert.True(main.EditToolStripMenuItem.Enabled AndAlso main.SelectedToolStripMenuItemDelete.Enabled AndAlso main.SelectedToolStripMenuItemPrint.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditOpensTheSelectedRowAndSavesTheChangedAmount()
        Ui.Run(Sub()
                   Dim main = OpenOnFourRows()
                   ' Null ID_Proof and Particular on serial 2 check how the edit window handles
                   ' DBNull; the ID proof must come out as an empty box.
                   Db.Execute("Update Table1 set ID_Proof = Null, Particular = Null where SerialNo = 2")
                   Dim shown As String() = Nothing
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim edit As Global.PrideFen.EntryFrm2 = window
                                                    ' Reads serial, cabin (shown in CBFormState), date,
                                                    ' name, ID proof, login, logout, duration and
                                                    ' amount, to compare with what Db.Add wrote for
                                                    ' serial 2.
                                                    shown = {edit.txtSerialNo.Text, edit.CBFormState.Text, edit.txtDate.Text, edit.txtName.Text, edit.TxtIDProof.Text, edit.TxtLogin.Text, edit.txtLogout.Text, edit.TxtDuration.Text, edit.TxtAmount.Text}
                                                    edit.TxtAmount.Text = "75"
                                                    ' cmdLogin saves in this window. After Refresh the
                                                    ' Amount column must read 40, 75, empty, empty, so
                                                    ' only serial 2 changed.
                                                    edit.cmdLogin.PerformClick()
                                                End Sub)
                       main.EditToolStripMenuItem.PerformClick()
                       Assert.Equal({"EntryFrm2"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"2", "6", "05/01/2027", "SITA", "", "10:00:00", "11:00:00", "01:00:00", "60"}, shown)
                   Ui.Click(main, "cmdRefresh")
                   Assert.Equal({"40", "75", "", ""}, Ui.Column(Grid(main), "Amount"))
               End Sub)
    End Sub

    <Fact>
    Public Sub EditOfARowWithoutADateReportsTheErrorAndRefreshStillReloads()
        Ui.Run(Sub()
                   Dim main = OpenOnFourRows()
                   Db.Execute("Update Table1 set Dat = Null where SerialNo = 2")
                   Using dialogs As New Dialogs(Dialogs.Ok)
                       main.EditToolStripMenuItem.PerformClick()
                       ' Dialogs stores a message box as caption, colon and text. Splitting at the
                       ' first colon keeps only the caption, so the error text itself is not
                       ' checked.
                       Assert.Equal("Error...", dialogs.Messages.Single().Split(":"c)(0))
                   End Using
                   Db.Add(5, "01/12/2026", "GOPAL")
                   Ui.Click(main, "cmdRefresh")
                   Assert.Equal({"1", "2", "3", "4", "5"}, Ui.Column(Grid(main), "SerialNo"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteSelectedDeletesTheSelectedRowOnlyAfterYes()
        Ui.Run(Sub()
                   Dim main = OpenOnFourRows()
                   ' Answers are used one per box, in order. No answers the first confirmation,
                   ' which must leave all four rows; Yes and Ok then serve the second attempt.
                   Using dialogs As New Dialogs(Dialogs.No, Dialogs.Yes, Dialogs.Ok)
                       main.SelectedToolStripMenuItemDelete.PerformClick()
                       Assert.Equal({"1", "2", "3", "4"}, Db.Serials())
                       main.SelectedToolStripMenuItemDelete.PerformClick()
                       Assert.Equal({"Response: Do you want to delete Record(s)? ", "Response: Do you want to delete Record(s)? ", "Record Deleted: Record Deleted Successfully"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"1", "3", "4"}, Db.Serials())
                   Assert.Equal({"1", "3", "4"}, Ui.Column(Grid(main), "SerialNo"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteOneSNoToAnotherDeletesTheRangeAndRefusesEmptyBoxes()
        Ui.Run(Sub()
                   Dim main = OpenOnFourRows()
                   ' The first delete, with both boxes empty, raises the Attention box that the Ok
                   ' step closes. The second, for 2 to 3, takes the Yes confirmation and the Ok
                   ' for the count.
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim range As Global.PrideFen.RecordsSelection1 = window
                                                    range.cmdDelete.PerformClick()
                                                    range.TxtFirstSNo.Text = "2"
                                                    range.txtLastSNo.Text = "3"
                                                    range.cmdDelete.PerformClick()
                                                End Sub, Dialogs.Ok, Dialogs.Yes, Dialogs.Ok)
                       main.DeleteOneSNoToAnotherSNoToolStripMenuItem.PerformClick()
                       Assert.Equal({"RecordsSelection1", "Attention: Please Enter First SNo and Last SNo", "Response: Do you want to delete Records? ", "Records Deleted: ( 2 ) Records Deleted Successfully"}, dialogs.Messages)
                   End Using
                   ' Both ends count: 2 to 3 removes serials 2 and 3, matching the ( 2 ) in the
                   ' message.
                   Assert.Equal({"1", "4"}, Db.Serials())
                   Assert.Equal({"1", "4"}, Ui.Column(Grid(main), "SerialNo"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteOneDateToAnotherComparesTheDatesAsDates()
        Ui.Run(Sub()
                   Dim main = OpenOnFourRows()
                   ' Compared as dates, 1/12/2026 to 20/12/2026 takes serial 1 (15/12/2026) and
                   ' serial 4 (20/12/2026, the end itself). As text, 05/01/2027 would also fall
                   ' between 01/12/2026 and 20/12/2026, so serial 2 would go too. 30/11/2026 falls
                   ' outside either way.
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim range As Global.PrideFen.RecordsSelection2 = window
                                                    range.txtFirstDate.Value = New Date(2026, 12, 1)
                                                    range.TxtLastDate.Value = New Date(2026, 12, 20)
                                                    range.cmdDelete.PerformClick()
                                                End Sub, Dialogs.Yes, Dialogs.Ok)
                       main.DeleteOneDateToAnotherDateToolStripMenuItem.PerformClick()
                       Assert.Equal({"RecordsSelection2", "Response: Do you want to delete Records? ", "Records Deleted: ( 2 ) Records Deleted Successfully"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"2", "3"}, Db.Serials())
                   Assert.Equal({"2", "3"}, Ui.Column(Grid(main), "SerialNo"))
               End Sub)
    End Sub

    <Fact>
    Public Sub MultipleDeletesTheMarkedRows()
        Ui.Run(Sub()
                   ' Serials 1 and 4 are marked in Table1, one before the window opens and one
                   ' after. The end result shows that only the clicks below decide what is
                   ' deleted.
                   Db.Mark(1)
                   Dim main = OpenOnFourRows()
                   Db.Mark(4)
                   main.MultipleToolStripMenuItemDelete.PerformClick()
                   ' Marking puts an unnamed check-box column in front, which shifts SerialNo to
                   ' index 1.
                   Assert.Equal({"", "SerialNo"}, {Grid(main).Columns(0).HeaderText, Grid(main).Columns(1).HeaderText})
                   Assert.IsType(Of DataGridViewCheckBoxColumn)(Grid(main).Columns(0))
                   ' A click on the header row: Windows Forms raises CellClick with row -1 (Mono raises none).
                   Dim header = GetType(Global.PrideFen.MainFrm).GetMethod("PrintmakerGridView_CellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                   ' The header click, with row -1, must neither throw nor mark a row.
                   header.Invoke(main, New Object() {Grid(main), New DataGridViewCellEventArgs(0, -1)})
                   Ui.ClickCell(Grid(main), 0, 1)
                   Ui.ClickCell(Grid(main), 0, 2)
                   Ui.ClickCell(Grid(main), 0, 3)
                   ' A second click on serial 4 clears its mark, leaving serials 2 and 3, the ( 2
                   ' ) of the message.
                   Ui.ClickCell(Grid(main), 0, 3)
                   Using dialogs As New Dialogs(Dialogs.Yes, Dialogs.Ok)
                       main.MultipleToolStripMenuItemDelete.PerformClick()
                       Assert.Equal({"Response: Do you want to delete Record(s)? ", "Records Deleted: ( 2 ) Records Deleted Successfully"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"1", "4"}, Db.Serials())
                   Assert.Equal({"1", "4"}, Ui.Column(Grid(main), "SerialNo"))
                   Assert.Equal("SerialNo", Grid(main).Columns(0).HeaderText)
               End Sub)
    End Sub
End Class
