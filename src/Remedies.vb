''' <summary>
''' A form that shuffles a deck, shows the remedy text for one card from the database, and records
''' it in the Prnt table. It also picks a zodiac panel from the birth date on Mdi. It shares state
''' with Mdi: Label9 flags whether a shuffle has run, Eng picks the language, and Nme, Mbl and
''' Label10 feed the saved row. It also uses Module1.qsnCountr.
''' </summary>
Public Class Remedies
    ''' <summary>
    ''' k is the draw count shown in Label1 and rises by one per draw. cnf is the Cards Id to read:
    ''' 0 means none chosen yet, and after the first Button3_Click it stays 29.
    ''' </summary>
    Dim k As Integer = 1 : Dim cnf As Integer = 0
    ''' <summary>
    ''' Every zodiac panel and Button1 share this handler. On the first click, while Mdi.Label9 is
    ''' not "1", it runs the shuffle and then calls itself once. That second pass takes the True
    ''' branch and shows the result.
    ''' </summary>
    Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, PAries.Click, PTaurus.Click, PGemini.Click, PCancer.Click, PLeo.Click, PVirgo.Click, PLibra.Click, PScorpio.Click, PSagittarius.Click, PCapricorn.Click, PAquarius.Click, PPisces.Click
        Try
            ' On the recursive pass Label9 is already "1", so this shows "Please Wait..." and
            ' hides the prompt label.
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            ' The refreshes repaint the cleared text box and labels at once. The shuffle loop
            ' below runs on the UI thread without yielding.
            Me.Refresh()
            Button3.Enabled = True
            RichTextBox1.Text = "" : ComboBox1.Visible = False
            Label5.BringToFront()
            RichTextBox1.Visible = False : Me.Refresh()
            ' Indices 0 to 52 exist, so random1 in 1..52 never goes out of range. Index 0 is never
            ' written.
            Dim shuffle1(52) As Integer
            Dim random1 As Integer = 0 : Dim cardCount As Integer = 0
            Dim ShuffleCount As Integer = 1
            ' Compares the flag to "1" and branches on the Boolean result. Any value other than
            ' "1", including "0", takes the shuffle path.
            Select Case Mdi.Label9.Text = "1"
                Case False
                    ' Each pass places one not-yet-used value, so after 52 passes every slot from
                    ' 1 to 52 holds its own index.
                    While (cardCount <> 52)
                        cardCount += 1
                        ' Reseeds the generator from the system timer on every pass, before the
                        ' draw below.
                        Randomize()
                        ' On every fifth card (5, 10, ... 50) the panel moves up 10, is reassigned
                        ' in place, then moves down 10. Its position ends unchanged.
                        If cardCount Mod 5 = 0 Then
                            Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                            Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                            Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                        End If
                        ' The product is converted to the Integer property. For example, card 10
                        ' gives 19, and card 52 gives 98.8, which rounds to 99, just under the
                        ' default maximum of 100.
                        ProgressBar1.Value = 1.9 * cardCount
1:                      random1 = Int(Rnd() * 52) + 1
                        ' If the slot was already taken, control jumps back to draw again. Later
                        ' cards therefore need more retries: with 51 slots filled, each draw hits
                        ' the one free slot with chance 1/52.
                        If shuffle1(random1) = random1 Then GoTo 1

                        shuffle1(random1) = random1 : ShuffleCount += 1
                    End While
                    ' Setting the flag before the recursive call makes that call take the True
                    ' branch. Otherwise it would shuffle without end. The flag is not reset in
                    ' this form, so later clicks skip the shuffle.
                    Mdi.Label9.Text = "1"
                    Button1_Click(sender, e)

                Case True
                    ' For example, the first draw shows "1 Times", which the next line corrects to
                    ' "1 Time". The second shows "2 Times".
                    Label1.Text = k & " Times"
                    k += 1
                    If Label1.Text = "1 Times" Then Label1.Text = "1 Time"
                    Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                    Label4.BringToFront()
                    ComboBox1.Focus()
                    ' This disables the deck after a draw. Remedies_Load enables it again.
                    Panel1.Enabled = False
                    ' Loads the remedy text into RichTextBox1 and saves the row to Prnt before the
                    ' text box and labels are made visible.
                    Button3_Click(sender, e)
                    RichTextBox1.Visible = True
                    Qsn.Visible = True
                    Label4.Visible = False
                    Label5.Visible = False
                    Label3.Visible = True
                    Label7.Visible = True

            End Select


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reads the Cards row chosen by cnf (or a fixed Id when cnf is 0) and looks up that card in
    ''' the English or Hindi value table. It shows the card picture and remedy, then upserts the
    ''' shown remedy into Prnt keyed by Qsn.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim rowCount As Integer
            ' qsnCountr is module-wide and only rises here. The first call in the program takes
            ' this branch, and later calls take the Else branch.
            If Module1.qsnCountr < 1 Then
                ' Example: a fresh form with qsnCountr 0 reads Id 29 and then sets cnf to 29.
                ' Every later call, in either branch, also reads Id 29.
                If cnf = 0 Then
                    Call executereader("Select * From Cards where Id=29")
                Else
                    Call executereader("Select * From Cards where Id=" & cnf & "")
                End If
                If MyReader.Read Then
                    If Mdi.Eng.Checked = True Then
                        ' MyReader("Card") is read from the Cards row while this string is built,
                        ' before executereader runs the CardValue query.
                        Call executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                    Else
                        Call executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                    End If
                    If MyReader.Read Then
                        ' card shows the picture panel for CardNo. Values outside 1..52 leave the
                        ' pictures as they are.
                        card(MyReader("CardNo"))
                        RichTextBox1.Text = MyReader("Remedy")
                        Panel2.Visible = True
                    End If
                End If
                cnf = 29
            Else
                ' Id 8 is used only when this form instance has cnf 0 and qsnCountr is already at
                ' least 1, for example when the form opens after an earlier draw.
                If cnf = 0 Then
                    Call executereader("Select * From Cards where Id=8")
                Else
                    Call executereader("Select * From Cards where Id=" & cnf & "")
                End If
                If MyReader.Read Then
                    If Mdi.Eng.Checked = True Then
                        Call executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                    Else
                        Call executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                    End If
                    If MyReader.Read Then
                        card(MyReader("CardNo"))
                        RichTextBox1.Text = MyReader("Remedy")
                        Panel2.Visible = True
                    End If
                End If
            End If
            ' Prnt holds one row per question text. An empty table gets Id 1, and otherwise the
            ' next Id after the current maximum is used.
            rowCount = execute_scalar("Select count(Id) from Prnt")
            If rowCount < 1 Then
                ' Each text value has single quotes doubled so it fits inside the quoted SQL
                ' literal.
                Call executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Replace(Qsn.Text, "'", "''") & "','" & Replace(Mdi.Label10.Text, "'", "''") & "','" & Replace(RichTextBox1.Text, "'", "''") & "','" & Replace(Mdi.Nme.Text, "'", "''") & "','" & Replace(Mdi.Mbl.Text, "'", "''") & "','" & 1 & "')")
            Else
                ' maxId is read before the delete. The new Id therefore follows the old maximum even
                ' when the row holding it is removed. For example, if the max is 3 and row 3 has
                ' the same Qsn, row 3 is deleted and the new row gets Id 4.
                Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
                Call executenonquery("Delete * from Prnt where Qsn='" & Replace(Qsn.Text, "'", "''") & "'")
                Call executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Replace(Qsn.Text, "'", "''") & "','" & Replace(Mdi.Label10.Text, "'", "''") & "','" & Replace(RichTextBox1.Text, "'", "''") & "','" & Replace(Mdi.Nme.Text, "'", "''") & "','" & Replace(Mdi.Mbl.Text, "'", "''") & "','" & maxId + 1 & "')")
            End If


            ' Starting the selection at the text length puts the caret at the end, with nothing
            ' selected.
            RichTextBox1.Select(RichTextBox1.Text.Length, RichTextBox1.Text.Length)
            ' After this, the next call takes the Else branch above.
            qsnCountr += 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets up the form each time it loads. It sizes the form to Mdi, sets fonts and the heading
    ''' for the chosen language, fills Mbl, closes UserInformation, and brings forward the zodiac
    ''' panel for Mdi.txtd. It then re-enables the deck.
    ''' </summary>
    Private Sub Remedies_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If

            ' Sizes the form 80 pixels shorter and 40 narrower than Mdi.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40
            ' Eng checked selects English fonts and heading. Otherwise the Hindi font and heading
            ' text are used.
            If Mdi.Eng.Checked = True Then
                Qsn.Font = New Font("Nina", 12 - 2.25, FontStyle.Bold)
                RichTextBox1.Font = New Font("Arial", 12.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Qsn.Text = "Your Remedy :"
            Else
                Qsn.Font = New Font("FS Hindi", 12 + 1, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                RichTextBox1.Font = New Font("FS Hindi", 12 + 3.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Qsn.Text = "vkids fy, mik; ¢"
            End If
            Mbl.Text = Mdi.Label3.Text
            Label4.BringToFront()
            UserInformation.Close()
            ' Month and Day are integers compared with numeric strings, which converts the strings
            ' to numbers, so the test is numeric. Each month has one cutoff day: days after it
            ' take the next sign. For example, 20 January gives Aquarius and 19 January gives
            ' Capricorn.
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
                ' The December cutoff wraps the year: 21 December and later give Capricorn, and
                ' January up to the 19th does too.
                If Mdi.txtd.Value.Day > "20" Then
                    Sign.Text = "Capricorn"
                    PCapricorn.BringToFront()
                Else
                    Sign.Text = "Sagittarius"
                    PSagittarius.BringToFront()
                End If

            End If
            Label4.Text = "Click On The Deck To Shuffle"
            ' The prompt and the re-enabled deck let the next click on a zodiac panel or Button1
            ' start a draw.
            Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The sign panels sit on Panel1, so hovering any of them sets Panel1's cursor to a hand.
    ''' Nothing here sets it back.
    ''' </summary>
    Private Sub PPisces_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAries.MouseHover, PTaurus.MouseHover, PGemini.MouseHover, PCancer.MouseHover, PLeo.MouseHover, PVirgo.MouseHover, PLibra.MouseHover, PScorpio.MouseHover, PSagittarius.MouseHover, PCapricorn.MouseHover, PAquarius.MouseHover, PPisces.MouseHover

        Panel1.Cursor = Cursors.Hand

    End Sub
    ''' <summary>
    ''' Brings forward the picture panel P1..P52 that matches vlu. Any other value matches no branch
    ''' and changes nothing.
    ''' </summary>
    Sub card(ByVal vlu As Integer)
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
    ''' Passes the click and its event arguments straight to CardShuffle.LinkLabel1_LinkClicked, so
    ''' both links behave the same.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
