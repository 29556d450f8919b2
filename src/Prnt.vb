''' <summary>
''' Fills the Prnt table of DataSet1 through its table adapter, clearing earlier rows first, then
''' refreshes ReportViewer1 in a fixed-size window kept in front.
''' </summary>
Public Class Prnt


    Private Sub Prnt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.MaximumSize = (Me.Size)
            Me.MinimumSize = Me.Size
            Me.BringToFront()
            ReportViewer1.ResetText()
            PrntTableAdapter.ClearBeforeFill = True
            PrntTableAdapter.Fill(DataSet1.Prnt)
            ReportViewer1.RefreshReport()
            Me.BringToFront()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
