' Draws 52 cards for a progress animation, then reveals the reading controls, using
' Mdi.Label9.Text as a flag. Any value other than "1" runs the draw loop while advancing
' ProgressBar1, then sets the flag to "1" and re-enters this same handler. The re-entered call
' takes the other branch, which updates the click counter k, calls Button3_Click and shows the
' result panels.
Partial Public Class FNum
    Inherits System.Windows.Forms.Form

    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, PAries.Click, PTaurus.Click, PGemini.Click, PCancer.Click, PLeo.Click, PVirgo.Click, PLibra.Click, PScorpio.Click, PSagittarius.Click, PCapricorn.Click, PAquarius.Click, PPisces.Click
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            Refresh()
            Button3.Enabled = True
            RichTextBox1.Text = ""
            ComboBox1.Visible = False
            Label5.BringToFront()
            RichTextBox1.Visible = False
            Refresh()
            'DEFINE THE ENTIRE CARD VALUES

            Dim a(52) As Integer                         'Dimension array for 52 cards
            Dim c As Integer = 0
            Dim p As Integer = 0
            Dim t As Integer = 1
            ' The GoTo jumps to the test at CheckCount first; since p starts at 0, it falls into
            ' the loop body.
            If Mdi.Label9.Text <> "1" Then
                GoTo CheckCount
ProgressBar:
                p = p + 1
                Randomize()
                If p Mod 5 = 0 Then
                    ' Moving up 10 and then down 10 leaves Panel1 where it started.
                    Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                    Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                    Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                End If
                ' Each pass advances the bar by 1.9, so at p = 52 the value is 98.8, converted to
                ' 99.
                ProgressBar1.Value = 1.9 * p
1:
                ' c ranges from 1 to 52, so slot 0 of the 53-element array is never used.
                c = CInt(Int(Rnd() * 52) + 1)
                ' Redraws until an unused card turns up, so each pass marks a different card and
                ' the last pass retries until its one free card is hit.
                If a(c) = c Then GoTo 1
                a(c) = c
                t = t + 1
CheckCount:
                If p <> 52 Then GoTo ProgressBar
                ' Setting the flag before the nested call makes that call take the Else branch
                ' instead of drawing again.
                Mdi.Label9.Text = "1"
                Button1_Click(sender, e)
            Else
                ' Shows k before the increment, then fixes "1 Times" to the singular form.
                Label1.Text = k & " Times"
                k = k + 1
                If Label1.Text = "1 Times" Then Label1.Text = "1 Time"
                Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                Label4.BringToFront()
                ComboBox1.Focus()
                Timer1.Enabled = False
                Panel1.Enabled = False
                Button3_Click(sender, e)
                RichTextBox1.Visible = True
                Qsn.Visible = True
                Label4.Visible = False
                Label5.Visible = False
            End If
            ' This also runs after the nested call returns, so both calls set these labels.
            Label3.Visible = True
            Label7.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
