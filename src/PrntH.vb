''' <summary>
''' On load, fixes the form's size, reloads DataSet1's Prnt table and redraws the report viewer,
''' showing any error's message in a box.
''' </summary>
Public Class PrntH
    Private Sub PrntH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try
            ' Setting the maximum and minimum to the current size stops the form from being
            ' resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            Me.BringToFront()
            Me.ReportViewer1.ResetText()
            ' Emptying the table before filling it keeps repeated loads from duplicating rows.
            Me.PrntTableAdapter.ClearBeforeFill = True
            Me.PrntTableAdapter.Fill(Me.DataSet1.Prnt)
            Me.ReportViewer1.RefreshReport()
            Me.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
