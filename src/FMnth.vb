' Runs a card-draw reading for a favorable month. On load, the form picks a sign panel from the
' birth date on the Mdi form. The first click on the deck or a sign panel plays a 52-step shuffle
' animation. The answer is then computed from database tables and shown as a card face plus text.
' Button1_Click calls itself again after the animation, once Mdi.Label9 reads "1", so that it
' takes its reveal branch, which calls Button3_Click. Button3_Click rebuilds working tables,
' compares the strengths of the lowest and highest ranked cards, brings the winning card panel
' forward through card, and records the question and answer in Prnt, while fields c and c1 carry
' both candidates to Timer1_Tick for ties.
Imports System.Data

Public Class FMnth

    ''' <summary>
    ''' Holds the clock second read at each timer tick; its parity chooses which of the two
    ''' candidate cards is shown.
    ''' </summary>
    Dim tm As Integer

    ''' <summary>
    ''' Card numbers of the lowest and highest Str rows, set by Button3_Click and read by
    ''' Timer1_Tick. Both are 0 until the first answer, and card(0) brings no panel forward.
    ''' </summary>
    Dim c As Integer = 0
    Dim c1 As Integer = 0
    ''' <summary>
    ''' Number shown in Label1 for the next reveal; it starts at 1 and grows by one on each reveal
    ''' for the life of this form instance.
    ''' </summary>
    Dim k As Integer = 1

    ''' <summary>
    ''' Handles the deck button and all twelve sign panels alike. Mdi.Label9 is a flag on the parent
    ''' form. Any value other than "1" plays the shuffle animation, sets the flag to "1" and calls
    ''' this handler again, which then reveals. Once the flag is "1", later clicks go straight to
    ''' the reveal.
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, PAries.Click, PTaurus.Click, PGemini.Click, PCancer.Click, PLeo.Click, PVirgo.Click, PLibra.Click, PScorpio.Click, PSagittarius.Click, PCapricorn.Click, PAquarius.Click, PPisces.Click
        Try
            ' A "0" flag shows both prompt labels; otherwise Label5 switches to a wait message and
            ' Label4 is hidden while the work runs.
            If Mdi.Label9.Text = "0" Then

                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."

                Label4.Visible = False
            End If
            ' Refresh repaints at once so the label changes are visible before the long
            ' synchronous work below.
            Me.Refresh()

            Button3.Enabled = True
            RichTextBox1.Text = ""
            ComboBox1.Visible = False
            Label5.BringToFront()
            RichTextBox1.Visible = False
            Me.Refresh()


            ' mrkd is indexed 0 to 52, and a drawn number n is stored at mrkd(n), so an entry
            ' equal to its own index means already drawn. Index 0 is never touched because draws
            ' range from 1 to 52.
            Dim mrkd(52) As Integer
            Dim rndmn As Integer = 0
            Dim i As Integer = 0
            Dim j As Integer = 1

            'For Progressbar
            If (Mdi.Label9.Text <> "1") Then
                ' Runs 52 passes, one per number from 1 to 52, advancing the progress bar and
                ' drawing a distinct number on each pass.
                While (i <> 52)
                    i = i + 1
                    Randomize()
                    If (i Mod 5 = 0) Then
                        ' Every fifth pass these three moves net to no change: up 10, unchanged,
                        ' then down 10. Panel1 ends where it started, giving a brief jiggle of the
                        ' deck.
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                    End If
                    ' The product 1.9 * i is rounded to Integer on assignment. For example, i = 1
                    ' gives 2, and i = 52 gives 98.8, rounded to 99, so the bar tops out at 99.
                    ProgressBar1.Value = 1.9 * i

1:
                    ' Rnd returns a value in [0, 1), so this yields 1 to 52. A number already
                    ' marked jumps back to label 1 and draws again, so later passes retry more
                    ' often as fewer numbers remain. The 52nd pass still ends, because exactly one
                    ' free number is left.
                    rndmn = Int(Rnd() * 52) + 1
                    If mrkd(rndmn) = rndmn Then
                        GoTo 1
                    End If

                    ' Marking stores the number itself, which is what the test above checks for; j
                    ' counts the draws and ends at 53.
                    mrkd(rndmn) = rndmn
                    j = j + 1

                End While
                ' The flag is set before re-entering so that the recursive call takes the reveal
                ' branch instead of repeating the animation.
                Mdi.Label9.Text = "1"
                Call Button1_Click(sender, e)
            Else
                ' k is shown and then incremented, so the first reveal reads "1 Times", corrected
                ' to the singular just below, and the second reads "2 Times".
                Label1.Text = k & " Times"
                k = k + 1
                If Label1.Text = "1 Times" Then
                    Label1.Text = "1 Time"
                End If
                Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                Label4.BringToFront()
                ComboBox1.Focus()
                ' Timer1 is stopped before Button3_Click runs, so an earlier tie's alternating
                ' display does not carry on. Button3_Click re-enables the timer only when it finds
                ' a new tie.
                Timer1.Enabled = False
                Panel1.Enabled = False
                ' Computes the answer text and card face, which the lines below then make visible.
                Call Button3_Click(sender, e)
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
    ''' Builds the answer from the database. Cards is copied into Crd2, rows with ID 27 to 39 are
    ''' taken into FvDyWk and renumbered by Str, and the cards at the lowest and highest Str are
    ''' compared by strength. The stronger card's F_M text becomes the answer, and both candidate
    ''' numbers go to c and c1 for Timer1_Tick. The question and answer are stored in Prnt, and any
    ''' error is shown in a message box.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim str As Integer
        Dim ed As Integer
        Try
            Dim a, b As Integer

            Dim vlu As Integer = 0
            Dim vlu1 As Integer = 0

            Dim lowStrength As Integer = 0
            Dim highStrength As Integer = 0

            Dim i As Integer = 1

            'Fvrbl Days Of Month

            executenonquery("Delete * from Crd2")
            ' Crd2 is emptied before the copy so that it holds exactly the current Cards rows,
            ' with nothing left over from an earlier answer.
            executenonquery("Insert into Crd2 select * from Cards")

            executenonquery("Delete * from FvDyWk")
            ' Takes the Crd2 rows with ID 27 to 39, thirteen when all exist, copying Card into
            ' Str; the IDs are overwritten just below.
            executenonquery("Insert into FvDyWk(ID,Str) Select Id,Card From Crd2 where ID>26 And Id<40 order by card")

            'UpDate The First Record Of Favorable Days

            str = execute_scalar("Select min(Str) from FvDyWk")
            ' Renumbering walks Str upward: the smallest value gets ID 1, and each loop pass finds
            ' the next larger value and gives it ID 2 up to 13. For Str values 5, 9 and 14, the
            ' IDs become 1, 2 and 3. Equal Str values share one ID, because each update matches
            ' rows by value.
            executenonquery("Update FvDyWk set ID=1 where Str=" & str & "")

            'Updating Weeks
            For ed = 2 To 13
                str = execute_scalar("Select min(Str) from FvDyWk where str> " & str & "")
                executenonquery("Update FvDyWk set ID=" & ed & " where Str=" & str & "")
            Next
            ' Both branches of this test run the same query, so the outcome is the same either
            ' way. They read the CardValue row for the lowest Str, or the CardValueH row when
            ' English is not checked.
            If execute_scalar("Select min(Str) from FvDyWk") < 27 Then
                If Mdi.Eng.Checked Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                End If
                If MyReader.Read Then
                    ' lowStrength is the strength of the lowest card number and highStrength, below, of the
                    ' highest; the larger decides which card answers.
                    lowStrength = MyReader("Stnth")

                    vlu = MyReader("CardNo")
                    Me.c = MyReader("CardNo")

                End If
            Else
                If Mdi.Eng.Checked Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                End If
                If MyReader.Read Then
                    lowStrength = MyReader("Stnth")

                    vlu = MyReader("CardNo")
                    Me.c = MyReader("CardNo")

                End If
            End If
            ' Same lookup for the highest Str, filling highStrength, vlu1 and c1.
            If execute_scalar("Select max(Str) from FvDyWk") < 27 Then
                If Mdi.Eng.Checked Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                End If

                If MyReader.Read Then
                    highStrength = MyReader("Stnth")

                    vlu1 = MyReader("CardNo")
                    Me.c1 = MyReader("CardNo")

                End If
            Else
                If Mdi.Eng.Checked Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                End If

                If MyReader.Read Then
                    highStrength = MyReader("Stnth")

                    vlu1 = MyReader("CardNo")
                    Me.c1 = MyReader("CardNo")

                End If
            End If

            ' The lower-Str card wins when its strength is greater. Card numbers 13, 26, 39 and 52
            ' are replaced by the number one below, so with vlu 26 the panel and text shown are
            ' those of card 25.
            If lowStrength > highStrength Then

                If vlu = 13 Or vlu = 26 Or vlu = 39 Or vlu = 52 Then


                    Call card(vlu - 1)
                    If Mdi.Eng.Checked Then
                        executereader("Select * from CardValue where CardNo=" & vlu - 1 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & vlu - 1 & "")
                    End If

                    If MyReader.Read Then
                        RichTextBox1.Text = MyReader("F_M")
                        Panel2.Visible = True

                    End If
                Else
                    Call card(vlu)
                    If Mdi.Eng.Checked Then
                        executereader("Select * from CardValue where CardNo=" & vlu & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & vlu & "")
                    End If

                    If MyReader.Read Then
                        RichTextBox1.Text = MyReader("F_M")
                        Panel2.Visible = True

                    End If
                End If
            ElseIf lowStrength = highStrength Then
                ' On a tie, a lowest card from 1 to 26 leads to a single or combined answer, while
                ' a lowest card of 27 or more gives the highest card's text alone.
                If vlu < 27 Then
                    ' And binds tighter than Or, so this matches only the pairs (13, 52), (25, 38)
                    ' and (26, 39). For those pairs, the lower card alone is shown.
                    If vlu = 13 And vlu1 = 52 Or vlu = 25 And vlu1 = 38 Or vlu = 26 And vlu1 = 39 Then

                        Call card(vlu)
                        If Mdi.Eng.Checked Then
                            executereader("Select * from CardValue where CardNo=" & vlu & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & vlu & "")
                        End If
                        If MyReader.Read Then
                            RichTextBox1.Text = MyReader("F_M")
                            Panel2.Visible = True

                        End If
                    Else
                        ' Any other tie turns on Timer1 and calls its handler once directly, so a
                        ' card face appears at once and then alternates between c and c1 on later
                        ' ticks. The text joins the F_M entries of both cards.
                        Timer1.Enabled = True
                        Call Timer1_Tick(sender, e)
                        If Mdi.Eng.Checked Then
                            executereader("Select * from CardValue where CardNo=" & vlu & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & vlu & "")
                        End If
                        If MyReader.Read Then
                            RichTextBox1.Text = MyReader("F_M")
                            Panel2.Visible = True

                        End If

                        If Mdi.Eng.Checked Then
                            executereader("Select * from CardValue where CardNo=" & vlu1 & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & vlu1 & "")
                        End If
                        If MyReader.Read Then
                            If Mdi.Eng.Checked Then
                                RichTextBox1.Text = RichTextBox1.Text + " And " & MyReader("F_M")
                            Else
                                ' Non-English output uses its own connector string between the two
                                ' texts.
                                RichTextBox1.Text = RichTextBox1.Text + " vkSj " & MyReader("F_M")
                            End If

                            Panel2.Visible = True

                        End If

                    End If
                Else
                    If Mdi.Eng.Checked Then
                        executereader("Select * from CardValue where CardNo=" & vlu1 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & vlu1 & "")
                    End If
                    If MyReader.Read Then
                        RichTextBox1.Text = MyReader("F_M")
                        Panel2.Visible = True

                    End If
                End If


            Else
                ' The higher-Str card wins; the same step-down for 13, 26, 39 and 52 applies, so a
                ' vlu1 of 52 shows card 51.
                If vlu1 = 13 Or vlu1 = 26 Or vlu1 = 39 Or vlu1 = 52 Then


                    Call card(vlu1 - 1)
                    If Mdi.Eng.Checked Then
                        executereader("Select * from CardValue where CardNo=" & vlu1 - 1 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & vlu1 - 1 & "")
                    End If

                    If MyReader.Read Then
                        RichTextBox1.Text = MyReader("F_M")
                        Panel2.Visible = True

                    End If
                Else
                    Call card(vlu1)
                    If Mdi.Eng.Checked Then
                        executereader("Select * from CardValue where CardNo=" & vlu1 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & vlu1 & "")
                    End If

                    If MyReader.Read Then
                        RichTextBox1.Text = MyReader("F_M")
                        Panel2.Visible = True

                    End If
                End If
            End If

            ' Prnt keeps one row per question text, with a rising Id. An empty table starts at Id
            ' 1. Otherwise, the old row for this question is removed and the new one gets max(Id)
            ' + 1. That maximum is read before the delete, so an Id is not reused even when the
            ' deleted row held it.
            Dim rowCount As Integer = execute_scalar("Select count(Id) from Prnt")
            If rowCount < 1 Then
                ' Each text value has its single quotes doubled so that it stays a single SQL
                ' string literal.
                executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Qsn.Text.Replace("'", "''") & "','" & Mdi.Label10.Text.Replace("'", "''") & "','" & RichTextBox1.Text.Replace("'", "''") & "','" & Mdi.Nme.Text.Replace("'", "''") & "','" & Mdi.Mbl.Text.Replace("'", "''") & "','" & 1 & "')")
            Else
                Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
                executenonquery("Delete * from Prnt where Qsn='" & Qsn.Text.Replace("'", "''") & "'")
                executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Qsn.Text.Replace("'", "''") & "','" & Mdi.Label10.Text.Replace("'", "''") & "','" & RichTextBox1.Text.Replace("'", "''") & "','" & Mdi.Nme.Text.Replace("'", "''") & "','" & Mdi.Mbl.Text.Replace("'", "''") & "','" & maxId + 1 & "')")

            End If

            ' Moves the caret to the end of the answer text.
            RichTextBox1.Select(RichTextBox1.Text.Length, RichTextBox1.Text.Length)
            ' qsnCountr is a counter declared outside this form; it advances once per answer that
            ' finishes without an error.
            qsnCountr = qsnCountr + 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the form before it is first shown: it sizes the form to the parent window, picks
    ''' fonts and question text by language, and shows the panel for the sign derived from the birth
    ''' date on the Mdi form. Panel1 is enabled last, so an error earlier in the handler leaves its
    ''' Enabled state unchanged.
    ''' </summary>
    Private Sub FMnth_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If

            ' The form is 80 pixels shorter and 40 narrower than the parent window; a parent of
            ' 1024 by 768 gives 984 by 688.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40

            ' The English setting uses Arial for the answer; otherwise, the FS Hindi font is used,
            ' with the matching question string.
            If Mdi.Eng.Checked = True Then
                Qsn.Font = New Font("Nina", 9.75, FontStyle.Bold)
                RichTextBox1.Font = New Font("Arial", 12.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Qsn.Text = "Favorable Month Of The Year :"
            Else
                Qsn.Font = New Font("FS Hindi", 13, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                RichTextBox1.Font = New Font("FS Hindi", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Qsn.Text = "lky dk ÓqÒ eghuk ¢"
            End If
            Mbl.Text = Mdi.Label3.Text
            Label4.BringToFront()

            ' Closes the UserInformation form while this form loads.
            UserInformation.Close()


            ' Month and Day are Integers compared with string literals; Visual Basic converts the
            ' string to a number, so every test is numeric. Each month splits at a cutoff day,
            ' giving the later sign after it and the earlier sign otherwise. For example, 19
            ' January gives Capricorn, 20 January gives Aquarius, and 21 December gives Capricorn.
            If Mdi.txtd.Value.Month = "1" Then
                If Mdi.txtd.Value.Day > "19" Then

                    Sign.Text = "Aquarius"
                    PAquarius.BringToFront()

                Else

                    Sign.Text = "Capricorn"
                    PCapricorn.BringToFront()

                End If
            ElseIf Mdi.txtd.Value.Month = "2" Then
                If Mdi.txtd.Value.Day > "18" Then

                    Sign.Text = "pisces"
                    PPisces.BringToFront()
                Else

                    PAquarius.BringToFront()
                    Sign.Text = "Aquarius"

                End If
            ElseIf Mdi.txtd.Value.Month = "3" Then
                If Mdi.txtd.Value.Day > "20" Then

                    PAries.BringToFront()

                    Sign.Text = "Aries"
                Else

                    PPisces.BringToFront()
                    Sign.Text = "pisces"

                End If
            ElseIf Mdi.txtd.Value.Month = "4" Then
                If Mdi.txtd.Value.Day > "20" Then

                    PTaurus.BringToFront()
                    Sign.Text = "Taurus"

                Else

                    PAries.BringToFront()

                    Sign.Text = "Aries"
                End If
            ElseIf Mdi.txtd.Value.Month = "5" Then

                If Mdi.txtd.Value.Day > "20" Then

                    PGemini.BringToFront()

                    Sign.Text = "Gemini"

                Else

                    PTaurus.BringToFront()
                    Sign.Text = "Taurus"


                End If
            ElseIf Mdi.txtd.Value.Month = "6" Then

                If Mdi.txtd.Value.Day > "20" Then

                    Sign.Text = "Cancer"
                    PCancer.BringToFront()
                Else


                    Sign.Text = "Gemini"
                    PGemini.BringToFront()

                End If
            ElseIf Mdi.txtd.Value.Month = "7" Then

                If Mdi.txtd.Value.Day > "20" Then


                    Sign.Text = "Leo"
                    PLeo.BringToFront()
                Else


                    Sign.Text = "Cancer"
                    PCancer.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "8" Then

                If Mdi.txtd.Value.Day > "21" Then


                    Sign.Text = "Virgo"
                    PVirgo.BringToFront()

                Else


                    Sign.Text = "Leo"
                    PLeo.BringToFront()

                End If
            ElseIf Mdi.txtd.Value.Month = "9" Then

                If Mdi.txtd.Value.Day > "22" Then


                    Sign.Text = "Libra"
                    PLibra.BringToFront()

                Else


                    Sign.Text = "Virgo"
                    PVirgo.BringToFront()

                End If
            ElseIf Mdi.txtd.Value.Month = "10" Then

                If Mdi.txtd.Value.Day > "22" Then

                    Sign.Text = "Scorpio"
                    PScorpio.BringToFront()

                Else


                    Sign.Text = "Libra"
                    PLibra.BringToFront()


                End If
            ElseIf Mdi.txtd.Value.Month = "11" Then

                If Mdi.txtd.Value.Day > "22" Then


                    Sign.Text = "Sagittarius"
                    PSagittarius.BringToFront()

                Else

                    Sign.Text = "Scorpio"
                    PScorpio.BringToFront()


                End If
            ElseIf Mdi.txtd.Value.Month = "12" Then

                If Mdi.txtd.Value.Day > "20" Then


                    Sign.Text = "Capricorn"
                    PCapricorn.BringToFront()

                Else


                    Sign.Text = "Sagittarius"
                    PSagittarius.BringToFront()


                End If

            End If

            ' Panel1 is enabled only after every setup step above has succeeded, so the sign
            ' panels take clicks only then.
            Label4.Text = "Click On The Deck To Shuffle"
            Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PPisces_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAries.MouseHover, PTaurus.MouseHover, PGemini.MouseHover, PCancer.MouseHover, PLeo.MouseHover, PVirgo.MouseHover, PLibra.MouseHover, PScorpio.MouseHover, PSagittarius.MouseHover, PCapricorn.MouseHover, PAquarius.MouseHover, PPisces.MouseHover
        ' Hovering over any sign panel sets the hand cursor on Panel1.
        Panel1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Picks the face to show from the parity of the current clock second: even shows card c, odd
    ''' shows card c1. It is called once directly from Button3_Click and then by Timer1 while the
    ''' timer stays enabled, so the face swaps whenever a tick lands in a second of the other
    ''' parity.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try

            tm = DateTime.Now.Second
            If tm Mod 2 = 0 Then
                Call card(c)
                Panel2.Visible = True

            Else
                Call card(c1)
                Panel2.Visible = True

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Brings forward panels P1 to P52 for card numbers 1 to 52, covering the previous face. Any
    ''' other number, such as 0 before an answer exists, changes nothing.
    ''' </summary>
    Public Sub card(ByVal vlu As Integer)
        Try
            If vlu = 1 Then
                P1.BringToFront()
            ElseIf vlu = 2 Then
                P2.BringToFront()
            ElseIf vlu = 3 Then
                P3.BringToFront()
            ElseIf vlu = 4 Then
                P4.BringToFront()
            ElseIf vlu = 5 Then
                P5.BringToFront()
            ElseIf vlu = 6 Then
                P6.BringToFront()
            ElseIf vlu = 7 Then
                P7.BringToFront()
            ElseIf vlu = 8 Then
                P8.BringToFront()
            ElseIf vlu = 9 Then
                P9.BringToFront()
            ElseIf vlu = 10 Then
                P10.BringToFront()
            ElseIf vlu = 11 Then
                P11.BringToFront()
            ElseIf vlu = 12 Then
                P12.BringToFront()
            ElseIf vlu = 13 Then
                P13.BringToFront()
            ElseIf vlu = 14 Then
                P14.BringToFront()
            ElseIf vlu = 15 Then
                P15.BringToFront()
            ElseIf vlu = 16 Then
                P16.BringToFront()
            ElseIf vlu = 17 Then
                P17.BringToFront()
            ElseIf vlu = 18 Then
                P18.BringToFront()
            ElseIf vlu = 19 Then
                P19.BringToFront()
            ElseIf vlu = 20 Then
                P20.BringToFront()
            ElseIf vlu = 21 Then
                P21.BringToFront()
            ElseIf vlu = 22 Then
                P22.BringToFront()
            ElseIf vlu = 23 Then
                P23.BringToFront()
            ElseIf vlu = 24 Then
                P24.BringToFront()
            ElseIf vlu = 25 Then
                P25.BringToFront()
            ElseIf vlu = 26 Then
                P26.BringToFront()
            ElseIf vlu = 27 Then
                P27.BringToFront()
            ElseIf vlu = 28 Then
                P28.BringToFront()
            ElseIf vlu = 29 Then
                P29.BringToFront()
            ElseIf vlu = 30 Then
                P30.BringToFront()
            ElseIf vlu = 31 Then
                P31.BringToFront()
            ElseIf vlu = 32 Then
                P32.BringToFront()
            ElseIf vlu = 33 Then
                P33.BringToFront()
            ElseIf vlu = 34 Then
                P34.BringToFront()
            ElseIf vlu = 35 Then
                P35.BringToFront()
            ElseIf vlu = 36 Then
                P36.BringToFront()
            ElseIf vlu = 37 Then
                P37.BringToFront()
            ElseIf vlu = 38 Then
                P38.BringToFront()
            ElseIf vlu = 39 Then
                P39.BringToFront()
            ElseIf vlu = 40 Then
                P40.BringToFront()
            ElseIf vlu = 41 Then
                P41.BringToFront()
            ElseIf vlu = 42 Then
                P42.BringToFront()
            ElseIf vlu = 43 Then
                P43.BringToFront()
            ElseIf vlu = 44 Then
                P44.BringToFront()
            ElseIf vlu = 45 Then
                P45.BringToFront()
            ElseIf vlu = 46 Then
                P46.BringToFront()
            ElseIf vlu = 47 Then
                P47.BringToFront()
            ElseIf vlu = 48 Then
                P48.BringToFront()
            ElseIf vlu = 49 Then
                P49.BringToFront()
            ElseIf vlu = 50 Then
                P50.BringToFront()
            ElseIf vlu = 51 Then
                P51.BringToFront()
            ElseIf vlu = 52 Then
                P52.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Passes the click on to the link handler of the CardShuffle form.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
