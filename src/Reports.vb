''' <summary>
''' Wires the form's print and refresh buttons straight to the matching calls on its report viewer,
''' and lets the exit button close the form.
''' </summary>
Public Class Reports

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        CrystalReportViewer1.PrintReport()
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        CrystalReportViewer1.RefreshReport()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
