''' <summary>
''' Favourable week of the month. Mdi.Label9 holds the deck state: "0" before the first shuffle,
''' "1" once a shuffle has run for the client.
''' </summary>
Public Class FWk

    ''' <summary>
    ''' Second of the clock read at the last tick.
    ''' </summary>
    Dim tm As Integer

    ''' <summary>
    ''' Card numbers of the lowest and highest card, kept for Timer1_Tick.
    ''' </summary>
    Dim c As Integer = 0
    Dim c1 As Integer = 0

    ''' <summary>
    ''' Handles every sign picture. While Mdi.Label9.Text is not "1" it shuffles, then calls itself
    ''' once to show the answer.
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAries.Click, PTaurus.Click, PGemini.Click, PCancer.Click, PLeo.Click, PVirgo.Click, PLibra.Click, PScorpio.Click, PSagittarius.Click, PCapricorn.Click, PAquarius.Click, PPisces.Click
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            RichTextBox1.Text = ""
            ' Label4 and Label5 both fill the same panel; whichever is in front is the one seen.
            Label5.BringToFront()
            RichTextBox1.Visible = False
            ' Repaints now because the shuffle loop below runs on the UI thread.
            Me.Refresh()

            Dim mrkd(52) As Integer
            Dim rndmn As Integer = 0
            Dim i As Integer = 0

            If Mdi.Label9.Text <> "1" Then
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
                    ' passes mark each number once. The answer comes from the Cards rows, not
                    ' from this draw.
                    rndmn = Int(Rnd() * 52) + 1
                    If mrkd(rndmn) = rndmn Then GoTo 1
                    mrkd(rndmn) = rndmn
                End While
                ' Setting this flag before the recursive call sends the second pass into the Else
                ' branch.
                Mdi.Label9.Text = "1"
                Call Button1_Click(sender, e)
            Else
                Label4.BringToFront()
                ' Stops any alternation left from an earlier answer.
                Timer1.Enabled = False
                ' Disables the deck so it can't be clicked again while this answer is shown.
                Panel1.Enabled = False
                Call ShowCard(sender, e)
                RichTextBox1.Visible = True
                Qsn.Visible = True
                Label4.Visible = False
                Label5.Visible = False
                Label3.Visible = True
                Label7.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the answer from the Cards rows Id 14 to 26: the strength of the lowest and highest
    ''' card number among them decides; the stronger card's FWk text is shown, or both on a tie. The
    ''' question and answer are saved to Prnt, one row per question.
    ''' </summary>
    Private Sub ShowCard(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim vlu As Integer = 0
            Dim vlu1 As Integer = 0
            Dim lowStrength As Integer = 0
            Dim highStrength As Integer = 0

            executenonquery("Delete * from Crd2")
            executenonquery("Insert into Crd2 select * from Cards")
            executenonquery("Delete * from FvDyWk")
            executenonquery("Insert into FvDyWk(ID,Str) Select Id,Card From Crd2 where ID>13 And Id<27 order by card")

            executereader("Select * from " & CardTable() & " where CardNo=?", execute_scalar("Select min(Str) from FvDyWk"))
            If MyReader.Read Then
                lowStrength = MyReader("Stnth")
                vlu = MyReader("CardNo")
                Me.c = vlu
            End If
            executereader("Select * from " & CardTable() & " where CardNo=?", execute_scalar("Select max(Str) from FvDyWk"))
            If MyReader.Read Then
                highStrength = MyReader("Stnth")
                vlu1 = MyReader("CardNo")
                Me.c1 = vlu1
            End If

            If lowStrength = highStrength Then
                ' On a tie the screen alternates between cards c and c1 and the text joins both
                ' meanings. The direct call shows a card at once instead of waiting for the first
                ' tick.
                Timer1.Enabled = True
                Call Timer1_Tick(sender, e)
                If Mdi.Eng.Checked Then
                    RichTextBox1.Text = WeekText(vlu) & " And " & WeekText(vlu1)
                Else
                    RichTextBox1.Text = WeekText(vlu) & " vkSj " & WeekText(vlu1)
                End If
            Else
                If highStrength > lowStrength Then vlu = vlu1
                ' A card number that is a multiple of 13 is replaced by the one just below it, for
                ' picture and text alike: 26 shows card 25 and its text.
                If vlu Mod 13 = 0 Then vlu = vlu - 1
                Call card(vlu)
                RichTextBox1.Text = WeekText(vlu)
            End If
            Panel2.Visible = True

            ' Max(Id) is read before the delete, so a replaced row's Id still counts; an empty
            ' Prnt gives Id 1. Keeps one row per question text.
            Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, maxId + 1)

            ' Puts the caret after the last character.
            RichTextBox1.Select(RichTextBox1.Text.Length, RichTextBox1.Text.Length)
            qsnCountr = qsnCountr + 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The English table CardValue, or the Hindi CardValueH.
    ''' </summary>
    Private Function CardTable() As String
        If Mdi.Eng.Checked Then Return "CardValue"
        Return "CardValueH"
    End Function

    ''' <summary>
    ''' The favourable-week text of card number n.
    ''' </summary>
    Private Function WeekText(ByVal n As Integer) As String
        executereader("Select FWk from " & CardTable() & " where CardNo=?", n)
        If MyReader.Read Then Return MyReader("FWk")
        Return ""
    End Function

    Private Sub FWk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If

            ' Fits the form inside the Mdi window with 80 pixels of height and 40 of width to
            ' spare.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40

            ' No Hindi caption exists for this question, so Qsn keeps its English text and font.
            If Not Mdi.Eng.Checked Then
                RichTextBox1.Font = New Font("FS Hindi", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            Label4.BringToFront()

            UserInformation.Close()

            ' The sign of the birth date, brought to front, is the deck the user clicks.
            ShowSunSign(Me, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows card c on even seconds of the clock and c1 on odd ones, so the picture flips about
    ''' once a second whatever the tick interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            tm = DateTime.Now.Second
            If tm Mod 2 = 0 Then
                Call card(c)
            Else
                Call card(c1)
            End If
            Panel2.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Brings picture box Pn to front for card number n; numbers outside 14 to 26 change nothing.
    ''' The image each box holds is set in the designer.
    ''' </summary>
    Public Sub card(ByVal vlu As Integer)
        Try
            Deck.ShowCard(Me, vlu)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Reuses the CardShuffle handler so every reading screen leaves the same way.
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
