''' <summary>
''' Find on the records window (FrmFilter).
''' </summary>
Public Class FindTests
    <Fact>
    Public Sub FindShowsTheRowsWhoseNameContainsTheTextAndRefreshShowsAll()
        ' Ui.Run has emptied Table1, so the four rows from OpenOnFourRows are the only ones. The
        ' search text "ra" is lowercase, yet it must match RAVI KUMAR and KIRAN and not SITA or
        ' MOHAN.
        Ui.Run(Sub()
                   Dim main = RecordsTests.OpenOnFourRows()
                   Dim refused As String() = Nothing
                   ' FrmFilter runs modally, so this step acts inside it. The empty-name click
                   ' raises the message box that the second step, Ok, closes, and the grid is read
                   ' then to show that nothing was filtered.
                   Using dialogs As New Dialogs(Sub(window)
                                                    Dim find As Global.PrideFen.FrmFilter = window
                                                    find.cmdFind.PerformClick()
                                                    refused = Ui.Column(main.PrintmakerGridView, "SerialNo")
                                                    find.txtName.Text = "ra"
                                                    find.cmdFind.PerformClick()
                                                End Sub, Dialogs.Ok)
                       Ui.Click(main, "cmdFind")
                       Assert.Equal({"FrmFilter", "Attention: Please Enter Customer Name"}, dialogs.Messages)
                   End Using
                   Assert.Equal({"1", "2", "3", "4"}, refused)
                   Assert.Equal({"RAVI KUMAR", "KIRAN"}, Ui.Column(main.PrintmakerGridView, "CustomerName"))
                   Assert.Equal("1 of 2", main.LblRecord.Text)
                   Ui.Click(main, "cmdRefresh")
                   Assert.Equal({"1", "2", "3", "4"}, Ui.Column(main.PrintmakerGridView, "SerialNo"))
               End Sub)
    End Sub
End Class
