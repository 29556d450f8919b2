' An on-screen keyboard form that types into OtrQsn.RichTextBox1: each button handler focuses that
' box and then sends keys with SendKeys. Holding Button126 enables Timer1, which sends one
' Backspace per tick until the mouse is released, and any exception is shown in a message box.
Partial Public Class HinKyBrd
    Inherits System.Windows.Forms.Form

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        Try
            ' Focus has to move first because SendKeys delivers keystrokes to whichever control
            ' holds focus.
            OtrQsn.RichTextBox1.Focus()
            ' The caption is passed as a SendKeys string, so characters such as +, ^, %, ~ or
            ' braces in it would act as key codes.
            SendKeys.Send(Button94.Text)
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send("q")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send("w")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        Try
            OtrQsn.RichTextBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button126_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button126.MouseDown
        ' No Backspace is sent on the press itself; the first one arrives after one timer
        ' interval.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            OtrQsn.RichTextBox1.Focus()
            ' {BS} is the SendKeys code for Backspace.
            SendKeys.Send("{BS}")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button126_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button126.MouseUp
        ' Disabling the timer here is the only thing that stops the repeat.
        Timer1.Enabled = False
    End Sub
End Class
