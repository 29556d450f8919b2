Partial Public Class FClr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves Button1 and the twelve P-prefixed controls. The first pass shuffles and
    ''' sets the Mdi.Label9 flag to "1", then calls itself so the second pass shows the result.
    ''' </summary>
    Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PPisces.Click, PGemini.Click, PVirgo.Click, PSagittarius.Click, PScorpio.Click, PLibra.Click, PLeo.Click, PCancer.Click, Button1.Click, PAries.Click, PAquarius.Click, PCapricorn.Click, PTaurus.Click
        Dim i As Integer
        Try


            ' A flag of "0" leaves both labels showing; any other value puts a wait message in
            ' Label5 and hides Label4.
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
            Dim a(52) As Integer
            Dim p As Integer = 0
            Dim q As Integer = 0
            Dim j As Integer = 1
            ' Any flag value other than "1" runs the shuffle pass.
            If Mdi.Label9.Text <> "1" Then


                ' Each of the 52 passes marks one new slot of a, from 1 to 52, and index 0 is
                ' never touched.
                While q <> 52
                    q = q + 1
                    Randomize()
                    If q Mod 5 = 0 Then
                        ' Every fifth pass moves the panel up 10 pixels and back again, so its
                        ' position ends unchanged.
                        Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y - 10)
                        Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y)
                        Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y + 10)
                    End If
                    ' At the last pass the value is 1.9 × 52 = 98.8, which is converted to 99.
                    ProgressBar1.Value = 1.9 * q
repeat:
                    i = 1
                    ' Rnd returns a value in [0,1), so p falls between 1 and 52. A slot already
                    ' holding its own index is taken, and the GoTo draws again.
                    p = Int(Rnd() * 52) + 1
                    If a(p) = p Then GoTo repeat
                    a(p) = p
                    j = j + 1
                End While
                ' The flag must be set before the recursive call, or the nested call would shuffle
                ' again instead of taking the Else branch.
                Mdi.Label9.Text = "1"
                Button1_Click(sender, e)
            Else
                ' The label shows k before it is incremented, and the plural is corrected for a
                ' count of one.
                Label1.Text = k & " Times"
                k = k + 1
                If Label1.Text = "1 Times" Then Label1.Text = "1 Time"
                Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y)
                Label4.BringToFront()
                ComboBox1.Focus()
                Timer1.Enabled = False
                Panel1.Enabled = False
                Button3_Click(sender, e)

                RichTextBox1.Visible = True
                Qsn.Visible = True
                Label4.Visible = False
                Label5.Visible = False
                Label3.Visible = True
                Label7.Visible = True
                ' This moves the caret to the end of the text.
                RichTextBox1.Select(RichTextBox1.Text.Length, RichTextBox1.Text.Length)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub
End Class
