' Resets the entry form for a new record: the serial number becomes read-only, the text fields are
' blanked and the date picker returns to today, with any exception caught and ignored.
Partial Public Class EntryFrm2
    Inherits System.Windows.Forms.Form

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try
            txtSerialNo.ReadOnly = True
            txtName.Text = ""
            txtDate.Value = Today()
            TxtIDProof.Text = ""
            TxtParticular.Text = ""
            TxtLogin.Text = ""
            txtLogout.Text = ""
            TxtDuration.Text = ""
            TxtAmount.Text = ""
        Catch ex As Exception

        End Try

    End Sub

End Class
