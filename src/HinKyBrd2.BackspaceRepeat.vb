' Turns clicks on an on-screen keyboard into keystrokes typed into ScsOtrQ.RichTextBox1. Each key
' handler focuses that text box, then calls SendKeys, and shows any exception in a message box.
' Holding Button126 enables Timer1, whose ticks each send one backspace until the mouse is
' released.
Partial Public Class HinKyBrd2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button94 As System.Windows.Forms.Button

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        Try
            ' Focus comes first because SendKeys types into whichever control has input focus,
            ' which would otherwise be this form.
            ScsOtrQ.RichTextBox1.Focus()
            ' The caption is sent as SendKeys syntax, so characters such as +, ^, %, ~ or braces
            ' are not typed literally.
            SendKeys.Send(Me.Button94.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send("q")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send("w")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button126_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button126.MouseDown
        ' The first backspace arrives after one full timer interval, not at the moment of the
        ' press.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send("{BS}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button126_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button126.MouseUp
        Timer1.Enabled = False
    End Sub

End Class
