''' <summary>
''' Starts the whole application through its own MyApplication.Run, as a launch would, and inspects
''' the first form from inside that message loop. A 50 ms timer polls until a visible form of this
''' thread appears, then stops itself. It records whether that form is the default TimerFrm and
''' whether each of the twenty cabins has a stopped TimerCabin timer and an empty LblNameCabin
''' label, then clicks cmdClose. Run returns once that form closes, so the assertions after it find
''' the form disposed.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheApplicationStartsWithTimerFrmAndTwentyIdleCabins()
        Ui.Run(Sub()
                   Dim shown As Form = Nothing
                   Dim isDefaultTimerFrm As Boolean
                   Dim idle As New List(Of Boolean)
                   Dim clock As New Timer With {.Interval = 50, .Enabled = True}
                   AddHandler clock.Tick, Sub()
                                              shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso Not f.InvokeRequired)
                                              If shown Is Nothing Then Exit Sub
                                              clock.Stop()
                                              isDefaultTimerFrm = shown Is Ui.Forms.TimerFrm
                                              For cabin As Integer = 1 To 20
                                                  idle.Add(Not Ui.Member(Of Timer)(shown, "TimerCabin" & cabin).Enabled AndAlso Ui.Member(Of Label)(shown, "LblNameCabin" & cabin).Text = "")
                                              Next
                                              Ui.Click(shown, "cmdClose")
                                          End Sub
                   Call New Global.PrideFen.My.MyApplication().Run(New String() {})
                   Assert.True(isDefaultTimerFrm)
                   Assert.True(shown.IsDisposed)
                   Assert.Equal(Enumerable.Repeat(True, 20), idle)
               End Sub)
    End Sub
End Class
