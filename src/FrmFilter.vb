Imports System.Data.OleDb
Public Class FrmFilter
    ''' <summary>
    ''' Shows on MainFrm only the rows whose customer name contains the text, in serial order.
    ''' Refresh there shows all rows again.
    ''' </summary>
    Private Sub cmdFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFind.Click
        If txtName.Text = "" Then
            MessageBox.Show("Please Enter Customer Name", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            With OleCn
                If .State <> ConnectionState.Open Then
                    .ConnectionString = StrConnection()
                    .Open()
                End If
            End With
            With OleDa
                .SelectCommand = New OleDbCommand("SELECT * FROM Table1 where CustomerName like ? order by SerialNo", OleCn)
                .SelectCommand.Parameters.AddWithValue("@CustomerName", "%" & txtName.Text & "%")
                DtaSet.Clear()
                .Fill(DtaSet, "Table1")
            End With
            GridView(MainFrm.PrintmakerGridView)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error...")
        Finally
            OleCn.Close()
        End Try
    End Sub

    Private Sub FrmFilter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Any key pressed with Ctrl is swallowed; Enter moves to the next field.
        e.SuppressKeyPress = e.Control
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub
End Class
