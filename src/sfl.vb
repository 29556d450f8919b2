''' <summary>
''' The deck shown after the client details in Auto Shuffle mode. A click shuffles once per client,
''' as the reading screens do, and sets Mdi.Label9 to "1", so a reading then chosen from the File
''' menu shows its answer at once.
''' </summary>
Public Class sfl

    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If Mdi.Label9.Text <> "1" Then
                ' Label4 and Label5 fill the same place; whichever is in front is the one seen.
                ' Repaints now because the shuffle loop below runs on the UI thread.
                Label5.BringToFront()
                Me.Refresh()

                Dim mrkd(52) As Integer
                Dim rndmn As Integer = 0
                Dim i As Integer = 0
                While i <> 52
                    i = i + 1
                    Randomize()
                    ' Every fifth card the deck jumps up 10 pixels and back.
                    If i Mod 5 = 0 Then
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                    End If
                    ProgressBar1.Value = 1.9 * i
1:
                    ' Draws 1 to 52 and retries while that number is already marked, so the 52
                    ' passes mark each number once. The readings come from the Cards rows, not
                    ' from this draw.
                    rndmn = Int(Rnd() * 52) + 1
                    If mrkd(rndmn) = rndmn Then GoTo 1
                    mrkd(rndmn) = rndmn
                End While
                Mdi.Label9.Text = "1"
            End If
            ' The deck is shuffled for this client: it can't be clicked again.
            Label4.Visible = False
            Label5.Visible = False
            Panel1.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
