''' <summary>
''' Runs a card-drawing screen that shows a sun sign from the date in Mdi.txtd and a favourable-day
''' text drawn from card tables. On load it sizes itself to the Mdi form and picks fonts and
''' question text by Mdi.Eng. It also brings forward the sign picture matching the date. Clicking
''' the deck or a sign picture runs Button1_Click in two passes, with Mdi.Label9 as the shared flag.
''' The first pass animates a 52-step shuffle, sets the flag to "1" and calls itself. The second
''' pass calls Button3_Click, which compares the lowest and highest of thirteen cards, shows the
''' winner's picture and text, and records the answer in Prnt. On some ties Timer1_Tick alternates
''' between the two cards.
''' </summary>
Public Class FDays
    ''' <summary>
    ''' Counts how many times a result has been shown while this form is open; Button1_Click prints
    ''' it and then increments it, so the first reveal reads "1 Time".
    ''' </summary>
    Dim k As Integer = 1
    ''' <summary>
    ''' Holds the current clock second; Timer1_Tick uses only its parity.
    ''' </summary>
    Dim tm As Integer
    ''' <summary>
    ''' Card number of the lowest of the thirteen cards, set by Button3_Click and shown by
    ''' Timer1_Tick on even seconds.
    ''' </summary>
    Dim c As Integer = 0
    ''' <summary>
    ''' Card number of the highest of the thirteen cards, shown by Timer1_Tick on odd seconds.
    ''' </summary>
    Dim c1 As Integer = 0
    ''' <summary>
    ''' Shared click handler for Button1 and the twelve sign pictures. While Mdi.Label9 is not "1"
    ''' it runs the shuffle animation, then sets the flag and re-enters itself to reveal the result
    ''' through Button3_Click.
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, PPisces.Click, PAries.Click, PAquarius.Click, PCapricorn.Click, PCancer.Click, PGemini.Click, PLeo.Click, PLibra.Click, PSagittarius.Click, PScorpio.Click, PTaurus.Click, PVirgo.Click
        Try
            ' A "0" flag shows both prompt labels; any other value turns Label5 into a wait
            ' message and hides Label4.
            If Mdi.Label9.Text = "0" Then
                Me.Label5.Visible = True
                Me.Label4.Visible = True

            Else

                Me.Label5.Text = "Please Wait..."
                Me.Label4.Visible = False
            End If
            ' Repaints right away so the wait message appears before the shuffle loop holds the UI
            ' thread.
            Me.Refresh()
            Me.Button3.Enabled = True
            Me.RichTextBox1.Text = ""

            Me.ComboBox1.Visible = False
            Me.Label5.BringToFront()

            Me.RichTextBox1.Visible = False
            Me.Refresh()
            ' Indexes run 0 to 52; slot n holds n once number n has been drawn, and slot 0 stays
            ' unused because draws start at 1.
            Dim IsCard(52) As Integer
            Dim Count As Integer = 0
            Dim Num As Integer
            Dim Count1 As Integer = 1
            ' First pass: only runs while the flag is not yet "1".
            If Not Mdi.Label9.Text = "1" Then
                While Not Count = 52
                    Count = Count + 1
                    ' Reseeds the generator from the system timer on every round.
                    Randomize()
                    If Count Mod 5 = 0 Then
                        ' On every fifth round Panel1 moves up 10 pixels and back down 10, so its
                        ' final position is unchanged.
                        Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y - 10)
                        Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y)
                        Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y + 10)
                    End If
                    ' Scales the 52 rounds onto the bar: round 52 gives 1.9 × 52 = 98.8, stored as
                    ' 99, so the bar's Maximum must be at least 99.
                    Me.ProgressBar1.Value = 1.9 * Count
GenNum:
                    Dim n As Integer = 1
                    ' Int(Rnd() * 52) + 1 yields a whole number from 1 to 52.
                    Num = Int(Rnd() * 52) + 1
                    ' Redraws until it finds a number not yet taken, so the 52 rounds produce 52
                    ' distinct numbers; later rounds retry more often as fewer numbers remain.
                    If IsCard(Num) = Num Then GoTo GenNum
                    IsCard(Num) = Num
                    Count1 = Count1 + 1
                End While
                ' The flag must be set before the recursive call so the call takes the reveal
                ' branch; without it the shuffle would recurse forever.
                Mdi.Label9.Text = "1"
                Button1_Click(sender, e)
            Else
                Label1.Text = k & " Times"
                k = k + 1
                ' Turns the first count into the singular form.
                If Label1.Text = "1 Times" Then Label1.Text = "1 Time"
                Me.Panel1.Location = New Point(Me.Panel1.Location.X, Me.Panel1.Location.Y)
                Me.Label4.BringToFront()
                Me.ComboBox1.Focus()
                ' Panel1 and Timer1 are turned off before Button3_Click runs, so a tie there can
                ' switch the timer back on.
                Me.Panel1.Enabled = False
                Me.Timer1.Enabled = False
                ' Fills RichTextBox1 with the answer and records it in Prnt.
                Me.Button3_Click(sender, e)
                Me.RichTextBox1.Visible = True
                Me.Qsn.Visible = True
                Me.Label4.Visible = False
                Me.Label5.Visible = False
                Me.Label3.Visible = True
                Me.Label7.Visible = True
                ' Starting the selection at the text length puts the caret after the last
                ' character.
                Me.RichTextBox1.Select(Me.RichTextBox1.Text.Length, Me.RichTextBox1.Text.Length)

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. it's
    ''' becomes it''s.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    ''' <summary>
    ''' Rebuilds the working tables from Cards and renumbers the first thirteen cards by card
    ''' number. It then compares the Stnth of the lowest and highest card and shows the winner's
    ''' F_Wk text from CardValue (English) or CardValueH. Last, it saves the answer into Prnt.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim vlu As Integer = 0
            Dim vlu2 As Integer = 0
            Dim vlu1 As Integer = 0
            Dim VlueCard2 As Integer = 0
            Dim VlueCard3 As Integer = 0
            Dim VlueCard As Integer = 0
            Dim cn As Integer = 1
            ' Crd2 is refreshed from Cards on every run, so it always starts as a full copy.
            executenonquery("Delete * from Crd2")
            executenonquery("Insert into Crd2 select * from Cards")
            executenonquery("Delete * from FvDyWk")
            ' Takes the Crd2 rows whose Id is below 14 and keeps each card number in Str.
            executenonquery("Insert into FvDyWk(ID,Str) Select Id,Card From Crd2 where Id<14 order by card")

            ' Renumbering starts by giving ID 1 to the smallest card number.
            cn = execute_scalar("Select min(Str) from FvDyWk")
            executenonquery("Update FvDyWk set ID=1 where Str=" & cn & "")

            ' This local k hides the field k, so the reveal counter is not touched here.
            Dim k As Integer = 2

            While k <= 13

                ' Each pass finds the next larger card number and gives it the next ID. For
                ' example, Str values 4, 9 and 31 receive IDs 1, 2 and 3.
                cn = execute_scalar("Select min(Str) from FvDyWk where str> " & cn & "")

                executenonquery("Update FvDyWk set ID=" & k & " where Str=" & cn & "")
                k = k + 1

            End While

            ' Reads the lowest card's row: Stnth goes to vlu, and the card number goes to VlueCard
            ' and to field c for the timer.
            If execute_scalar("Select min(Str) from FvDyWk") < 27 Then
                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                End If
                If MyReader.Read Then
                    vlu = MyReader("Stnth")
                    VlueCard = MyReader("CardNo")
                    c = MyReader("CardNo")
                End If
            Else
                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select min(Str) from FvDyWk") & "")
                End If
                If MyReader.Read Then
                    vlu = MyReader("Stnth")
                    VlueCard = MyReader("CardNo")
                    c = MyReader("CardNo")
                End If
            End If

            ' Reads the highest card's row the same way into vlu1, VlueCard2 and field c1.
            If execute_scalar("Select max(Str) from FvDyWk") < 27 Then
                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                End If
                If MyReader.Read Then
                    vlu1 = MyReader("Stnth")
                    VlueCard2 = MyReader("CardNo")
                    c1 = MyReader("CardNo")
                End If
            Else
                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select max(Str) from FvDyWk") & "")
                End If
                If MyReader.Read Then
                    vlu1 = MyReader("Stnth")
                    VlueCard2 = MyReader("CardNo")
                    c1 = MyReader("CardNo")
                End If
            End If
            ' When the lowest card has the greater Stnth, its picture and F_Wk text are shown.
            If vlu > vlu1 Then

                card(VlueCard)
                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & VlueCard & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & VlueCard & "")
                End If

                If MyReader.Read Then
                    RichTextBox1.Text = MyReader("F_Wk")
                    Panel2.Visible = True
                End If
            ElseIf vlu = vlu1 Then
                ' On a tie, the branch depends on whether the lowest card number is below 27.
                If VlueCard < 27 Then
                    ' And binds tighter than Or, so this matches exactly three pairs: 13 with 52,
                    ' 25 with 38, and 26 with 39. For those pairs only the lowest card is shown.
                    If VlueCard = 13 And VlueCard2 = 52 Or VlueCard = 25 And VlueCard2 = 38 Or VlueCard = 26 And VlueCard2 = 39 Then
                        card(VlueCard)
                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & VlueCard & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & VlueCard & "")
                        End If

                        If MyReader.Read Then
                            RichTextBox1.Text = MyReader("F_Wk")
                            Panel2.Visible = True
                        End If
                    Else
                        ' Other ties start Timer1 and tick it once so a picture appears at once.
                        ' The text joins both cards: lowest 5 and highest 40 give the F_Wk of 5,
                        ' then " And ", then the F_Wk of 40.
                        Me.Timer1.Enabled = True
                        Me.Timer1_Tick(sender, e)
                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & VlueCard & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & VlueCard & "")
                        End If

                        If MyReader.Read Then
                            RichTextBox1.Text = MyReader("F_Wk")
                            Panel2.Visible = True
                        End If
                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & VlueCard2 & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & VlueCard2 & "")
                        End If
                        If MyReader.Read Then
                            RichTextBox1.Text = RichTextBox1.Text & " And " & MyReader("F_Wk")
                            Panel2.Visible = True
                        End If
                    End If
                Else
                    ' A lowest card of 27 or more means both cards are 27 or more. Only the
                    ' highest card's text is shown, and card() is not called, so the picture stays
                    ' as it was.
                    If Mdi.Eng.Checked = True Then
                        executereader("Select * from CardValue where CardNo=" & VlueCard2 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & VlueCard2 & "")
                    End If
                    If MyReader.Read Then
                        RichTextBox1.Text = MyReader("F_Wk")
                        Panel2.Visible = True
                    End If
                End If
            Else
                ' The highest card has the greater Stnth, so its picture and text are shown.
                card(VlueCard2)
                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & VlueCard2 & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & VlueCard2 & "")
                End If
                If MyReader.Read Then
                    RichTextBox1.Text = MyReader("F_Wk")
                    Panel2.Visible = True
                End If

            End If
            ' Keeps one Prnt row per question text, with Ids that keep growing.
            Dim rowCount As Integer = execute_scalar("Select count(Id) from Prnt")
            ' An empty table gets its first row with Id 1.
            If rowCount < 1 Then executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & SqlText(Me.Qsn.Text) & "','" & SqlText(Mdi.Label10.Text) & "','" & SqlText(Me.RichTextBox1.Text) & "','" & SqlText(Mdi.Nme.Text) & "','" & SqlText(Mdi.Mbl.Text) & "','" & 1 & "')")
            If rowCount >= 1 Then
                ' The maximum is read before the delete, so the new Id exceeds every earlier Id.
                ' For example, with Ids 1 to 3 where row 3 has the same question, row 3 is removed
                ' and the new row gets 4.
                Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
                executenonquery("Delete * from Prnt where Qsn='" & SqlText(Qsn.Text) & "'")
                executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & SqlText(Me.Qsn.Text) & "','" & SqlText(Mdi.Label10.Text) & "','" & SqlText(Me.RichTextBox1.Text) & "','" & SqlText(Mdi.Nme.Text) & "','" & SqlText(Mdi.Mbl.Text) & "','" & maxId + 1 & "')")
            End If
            ' Bumps the counter that tracks answered questions.
            qsnCountr = qsnCountr + 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the prompt labels like Button1_Click, fits the form inside Mdi, applies the language,
    ''' and shows the sign for the date in Mdi.txtd.
    ''' </summary>
    Private Sub FDays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Me.Label5.Visible = True
                Me.Label4.Visible = True
            Else
                Me.Label5.Text = "Please Wait..."
                Me.Label4.Visible = False
            End If
            ' Keeps the form 80 pixels shorter and 40 narrower than Mdi.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40
            ' The checked Mdi.Eng selects the English fonts and question; otherwise the
            ' other-language fonts and text are used.
            If Mdi.Eng.Checked = True Then
                Me.Qsn.Font = New Font("Nina", 9.75, FontStyle.Bold)
                Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Me.Qsn.Text = "Favorable Day Of The Week :"
            Else
                Me.Qsn.Font = New System.Drawing.Font("FS Hindi", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Me.RichTextBox1.Font = New System.Drawing.Font("FS Hindi", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Me.Qsn.Text = "g¶rs dk ÓqÒ fnu ¢"
            End If
            Me.Mbl.Text = Mdi.Label3.Text
            Me.Label4.BringToFront()
            ' Closes the UserInformation form once this screen has loaded.
            UserInformation.Close()
            ' Month and Day are numbers compared against string literals, which are converted to
            ' numbers first. The test value is the last day of the earlier sign: January 20 gives
            ' Aquarius, and January 19 gives Capricorn.
            If Mdi.txtd.Value.Month = "1" Then
                If Mdi.txtd.Value.Day > "19" Then
                    Me.Sign.Text = "Aquarius"
                    Me.PAquarius.BringToFront()
                Else
                    Me.Sign.Text = "Capricorn"
                    Me.PCapricorn.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "2" Then
                If Mdi.txtd.Value.Day > "18" Then
                    Me.Sign.Text = "pisces"
                    Me.PPisces.BringToFront()
                Else
                    Me.PAquarius.BringToFront()
                    Me.Sign.Text = "Aquarius"
                End If
            ElseIf Mdi.txtd.Value.Month = "3" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Me.PAries.BringToFront()
                    Me.Sign.Text = "Aries"
                Else
                    Me.PPisces.BringToFront()
                    Me.Sign.Text = "pisces"
                End If
            ElseIf Mdi.txtd.Value.Month = "4" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Me.PTaurus.BringToFront()
                    Me.Sign.Text = "Taurus"
                Else
                    Me.PAries.BringToFront()
                    Me.Sign.Text = "Aries"
                End If
            ElseIf Mdi.txtd.Value.Month = "5" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Me.PGemini.BringToFront()
                    Me.Sign.Text = "Gemini"
                Else
                    Me.PTaurus.BringToFront()
                    Me.Sign.Text = "Taurus"
                End If
            ElseIf Mdi.txtd.Value.Month = "6" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Me.Sign.Text = "Cancer"
                    Me.PCancer.BringToFront()
                Else
                    Me.Sign.Text = "Gemini"
                    Me.PGemini.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "7" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Me.Sign.Text = "Leo"
                    Me.PLeo.BringToFront()
                Else
                    Me.Sign.Text = "Cancer"
                    Me.PCancer.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "8" Then
                ' August uses 21 as its cut-off, so August 22 is the first Virgo date.
                If Mdi.txtd.Value.Day > "21" Then
                    Me.Sign.Text = "Virgo"
                    Me.PVirgo.BringToFront()
                Else

                    Me.Sign.Text = "Leo"
                    Me.PLeo.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "9" Then
                ' September and October both switch after the 22nd.
                If Mdi.txtd.Value.Day > "22" Then

                    Me.Sign.Text = "Libra"
                    Me.PLibra.BringToFront()
                Else
                    Me.Sign.Text = "Virgo"
                    Me.PVirgo.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "10" Then
                If Mdi.txtd.Value.Day > "22" Then
                    Me.Sign.Text = "Scorpio"
                    Me.PScorpio.BringToFront()
                Else
                    Me.Sign.Text = "Libra"
                    Me.PLibra.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "11" Then
                If Mdi.txtd.Value.Day > "22" Then
                    Me.Sign.Text = "Sagittarius"
                    Me.PSagittarius.BringToFront()
                Else
                    Me.Sign.Text = "Scorpio"
                    Me.PScorpio.BringToFront()
                End If

            ElseIf Mdi.txtd.Value.Month = "12" Then
                ' December 21 onward is Capricorn, which carries over into January up to the 19th.
                If Mdi.txtd.Value.Day > "20" Then
                    Me.Sign.Text = "Capricorn"
                    Me.PCapricorn.BringToFront()
                Else
                    Me.Sign.Text = "Sagittarius"
                    Me.PSagittarius.BringToFront()
                End If

            End If

            ' The prompt tells the user to click the deck, and Panel1 is enabled to accept that
            ' click.
            Me.Label4.Text = "Click On The Deck To Shuffle"
            Me.Panel1.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Hovering any sign picture sets the hand cursor on Panel1, the deck's panel.
    ''' </summary>
    Private Sub PPisces_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PPisces.MouseHover, PAries.MouseHover, PAquarius.MouseHover, PCapricorn.MouseHover, PCancer.MouseHover, PGemini.MouseHover, PLeo.MouseHover, PLibra.MouseHover, PSagittarius.MouseHover, PScorpio.MouseHover, PTaurus.MouseHover, PVirgo.MouseHover
        Me.Panel1.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Brings forward the picture P1 to P52 matching a card number. Any value outside 1 to 52
    ''' changes nothing, and each test is an equality test, so the order of the 44 and 45 cases does
    ''' not matter.
    ''' </summary>
    Public Sub card(ByVal vlu As Integer)
        Try

            If (vlu = 1) Then
                Me.P1.BringToFront()
            ElseIf (vlu = 2) Then
                Me.P2.BringToFront()
            ElseIf (vlu = 3) Then
                Me.P3.BringToFront()
            ElseIf (vlu = 4) Then
                Me.P4.BringToFront()
            ElseIf (vlu = 5) Then
                Me.P5.BringToFront()
            ElseIf (vlu = 6) Then
                Me.P6.BringToFront()
            ElseIf (vlu = 7) Then
                Me.P7.BringToFront()
            ElseIf (vlu = 8) Then
                Me.P8.BringToFront()
            ElseIf (vlu = 9) Then
                Me.P9.BringToFront()
            ElseIf (vlu = 10) Then
                Me.P10.BringToFront()
            ElseIf (vlu = 11) Then
                Me.P11.BringToFront()
            ElseIf (vlu = 12) Then
                Me.P12.BringToFront()
            ElseIf (vlu = 13) Then
                Me.P13.BringToFront()
            ElseIf (vlu = 14) Then
                Me.P14.BringToFront()
            ElseIf (vlu = 15) Then
                Me.P15.BringToFront()
            ElseIf (vlu = 16) Then
                Me.P16.BringToFront()
            ElseIf (vlu = 17) Then
                Me.P17.BringToFront()
            ElseIf (vlu = 18) Then
                Me.P18.BringToFront()
            ElseIf (vlu = 19) Then
                Me.P19.BringToFront()
            ElseIf (vlu = 20) Then
                Me.P20.BringToFront()
            ElseIf (vlu = 21) Then
                Me.P21.BringToFront()
            ElseIf (vlu = 22) Then
                Me.P22.BringToFront()
            ElseIf (vlu = 23) Then
                Me.P23.BringToFront()
            ElseIf (vlu = 24) Then
                Me.P24.BringToFront()
            ElseIf (vlu = 25) Then
                Me.P25.BringToFront()
            ElseIf (vlu = 26) Then
                Me.P26.BringToFront()
            ElseIf (vlu = 27) Then
                Me.P27.BringToFront()
            ElseIf (vlu = 28) Then
                Me.P28.BringToFront()
            ElseIf (vlu = 29) Then
                Me.P29.BringToFront()
            ElseIf (vlu = 30) Then
                Me.P30.BringToFront()
            ElseIf (vlu = 31) Then
                Me.P31.BringToFront()
            ElseIf (vlu = 32) Then
                Me.P32.BringToFront()
            ElseIf (vlu = 33) Then
                Me.P33.BringToFront()
            ElseIf (vlu = 34) Then
                Me.P34.BringToFront()
            ElseIf (vlu = 35) Then
                Me.P35.BringToFront()
            ElseIf (vlu = 36) Then
                Me.P36.BringToFront()
            ElseIf (vlu = 37) Then
                Me.P37.BringToFront()
            ElseIf (vlu = 38) Then
                Me.P38.BringToFront()
            ElseIf (vlu = 39) Then
                Me.P39.BringToFront()
            ElseIf (vlu = 40) Then
                Me.P40.BringToFront()
            ElseIf (vlu = 41) Then
                Me.P41.BringToFront()
            ElseIf (vlu = 42) Then
                Me.P42.BringToFront()
            ElseIf (vlu = 43) Then
                Me.P43.BringToFront()
            ElseIf (vlu = 45) Then
                Me.P45.BringToFront()
            ElseIf (vlu = 44) Then
                Me.P44.BringToFront()
            ElseIf (vlu = 46) Then
                Me.P46.BringToFront()
            ElseIf (vlu = 47) Then
                Me.P47.BringToFront()
            ElseIf (vlu = 48) Then
                Me.P48.BringToFront()
            ElseIf (vlu = 49) Then
                Me.P49.BringToFront()
            ElseIf (vlu = 50) Then
                Me.P50.BringToFront()
            ElseIf (vlu = 51) Then
                Me.P51.BringToFront()
            ElseIf (vlu = 52) Then
                Me.P52.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows c on even seconds and c1 on odd ones. For example, second 14 shows c and second 15
    ''' shows c1, so the two tied cards alternate while the timer runs.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The second is turned into a string and converted back into the Integer field.
            tm = System.DateTime.Now.Second.ToString
            If tm Mod 2 = 0 Then
                card(c)
                Panel2.Visible = True
            Else
                card(c1)
                Panel2.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes the link click to the same handler on CardShuffle.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
