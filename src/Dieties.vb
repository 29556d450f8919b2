' A Windows Forms screen that plays a shuffle animation on a card deck, then shows a card's text
' for the user's mobile number and saves what was shown. On load it sizes and localises the form,
' picks the zodiac picture from the birth date in Mdi.txtd, and enables the deck. A click on the
' deck runs Button1_Click in two passes: the first, while Mdi.Label9 is not "1", shuffles; it then
' sets Label9 to "1" and calls itself to reveal. The reveal calls Button3_Click, which reuses the
' card saved in SveDity for this mobile number or draws a fixed Cards row and saves it, then
' records question and answer in Prnt. Database access goes through executereader, which refills
' the shared MyReader, and the executenonquery and execute_scalar helpers.
Imports System.Data.OleDb
Public Class Dieties
    ''' <summary>
    ''' Counts reveals for the life of this form instance; it starts at 1 so the first reveal reads
    ''' "1 Time".
    ''' </summary>
    Dim k As Integer = 1
    ''' <summary>
    ''' Bound to Button1 and all twelve zodiac pictures, so a click on any of them starts the same
    ''' flow. Errors in either pass are caught and shown in a message box.
    ''' </summary>
    Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, PScorpio.Click, PSagittarius.Click, PPisces.Click, PCapricorn.Click, PAries.Click, PAquarius.Click, PTaurus.Click, PLibra.Click, PGemini.Click, PCancer.Click, PLeo.Click, PVirgo.Click
        Try
            ' "0" shows the start labels. Any other value, including the "1" set after the
            ' shuffle, turns Label5 into a wait message.
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            ' Refresh repaints at once, so the label changes appear before the loop below, which
            ' runs on the UI thread and does not yield.
            Refresh()
            Button3.Enabled = True
            RichTextBox1.Text = "" : ComboBox1.Visible = False : Label5.BringToFront() : RichTextBox1.Visible = False
            Refresh()
            ' a is indexed by card number 1 to 52, and element 0 is never touched. a(b) = b marks
            ' card b as drawn, and c counts draws starting from 1.
            Dim a(0 To 52) As Integer : Dim b, c, d As Integer : d = 0 : c = 1
            If Not Mdi.Label9.Text = "1" Then
                ' Runs exactly 52 times, with d going from 1 to 52. Each pass draws one number not
                ' drawn before, so on exit a(n) = n for every n from 1 to 52.
                Do Until d = 52
                    d += 1 : Randomize()
                    ' On every fifth step (d = 5, 10, … 50) Panel1 is moved up 10 pixels and then
                    ' down 10, which gives a shake and leaves it at its starting position.
                    If d Mod 5 = 0 Then
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                    End If
                    ' With d = 52 the product is 98.8, and the implicit conversion to the Integer
                    ' Value rounds it to 99.
                    ProgressBar1.Value = (1.9 * d)
ag:
                    ' Rnd() is in [0, 1), so Int(Rnd() * 52) + 1 lies between 1 and 52. The next
                    ' line jumps back to ag whenever that number was already drawn. Later steps
                    ' therefore retry more often, and the last step keeps drawing until it hits
                    ' the one number left.
                    Dim i As Integer = 1 : b = CInt(Int(Rnd() * 52) + 1)
                    If a(b) = b Then GoTo ag
                    a(b) = b : c += 1
                Loop
                ' Setting the flag before the recursive call is what sends that call into the
                ' reveal branch below. Without it, each call would shuffle again and recurse
                ' forever.
                Mdi.Label9.Text = "1"
                Button1_Click(sender, e)
            Else
                ' Label1 shows how many reveals this form has done. k is shown first and then
                ' incremented, so the second reveal reads "2 Times".
                Label1.Text = k & " Times" : k = k + 1
                If Label1.Text = "1 Times" Then Label1.Text = "1 Time"
                Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                Label4.BringToFront() : ComboBox1.Focus()
                ' Disabling the deck stops a second click from revealing again. Dieties_Load
                ' is where it is enabled again.
                Panel1.Enabled = False
                ' Button3_Click fills RichTextBox1 with the card text and brings the card picture
                ' to the front. The lines after it only make the result visible.
                Button3_Click(sender, e)
                RichTextBox1.Visible = True : Qsn.Visible = True : Label4.Visible = False
                Label5.Visible = False : Label3.Visible = True : Label7.Visible = True
                ' A start equal to the text length places the caret after the last character.
                RichTextBox1.Select(RichTextBox1.Text.Length, RichTextBox1.Text.Length)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Picks the card text for the current mobile number and records it in SveDity and Prnt. It is
    ''' called from the reveal pass as well as by Button3 itself.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim Id As Integer
            ' MblValue turns the mobile text into plain digits for the numeric mbl column. Each
            ' executereader call replaces MyReader, so any value needed after a later query must
            ' be read first, as Id is below.
            Call executereader("Select * from SveDity where mbl=" & MblValue() & "")
            If MyReader.Read = True Then
                card(MyReader.Item("Crd"))
                Id = MyReader.Item("Crd")
                ' L holds the language the text was saved in. If L matches the current language in
                ' Mdi.Label10, the saved text is shown unchanged. Otherwise the same card number
                ' is looked up again in the table for the current language.
                If Mdi.Label10.Text = MyReader.Item("L") Then
                    RichTextBox1.Text = MyReader.Item("Dty")
                    ' Removes Cus_Record rows whose Ans equals the saved text for this mobile.
                    ' Here Mbl is matched as the quoted raw text, not through MblValue. Doubling
                    ' single quotes keeps apostrophes inside the SQL literal.
                    Call executenonquery("Delete * from Cus_Record where Ans='" & MyReader.Item("Dty").ToString.Replace("'", "''") & "'and Mbl='" & Mdi.Mbl.Text.Replace("'", "''") & "'")
                Else
                    ' Only "English" selects CardValue. Any other language value uses CardValueH.
                    If Mdi.Label10.Text = "English" Then
                        Call executereader("Select * from CardValue where CardNo=" & Id & "")
                        If MyReader.Read = True Then
                            RichTextBox1.Text = MyReader.Item("Dieties")
                        End If
                    Else
                        Call executereader("Select * from CardValueH where CardNo=" & Id & "")
                        If MyReader.Read = True Then
                            RichTextBox1.Text = MyReader.Item("Dieties")
                        End If
                    End If
                End If
                Panel2.Visible = True
            Else
                ' No card is saved for this mobile. qsnCountr rises at the end of each call that
                ' completes, so only a call made while it is below 1 uses Cards row 42; later
                ' calls use row 21.
                If qsnCountr < 1 Then
                    Call executereader("Select * From Cards where Id=" & 42 & "")
                    If MyReader.Read = True Then
                        If Mdi.Eng.Checked = True Then
                            ' MyReader.Item("Card") is read into the SQL text before executereader
                            ' replaces the reader. This branch picks the language table from
                            ' Mdi.Eng rather than Label10.
                            Call executereader("Select * from CardValue where CardNo=" & MyReader.Item("Card") & "")
                        Else
                            Call executereader("Select * from CardValueH where CardNo=" & MyReader.Item("Card") & "")
                        End If
                        If MyReader.Read = True Then
                            card(MyReader.Item("CardNo"))
                            RichTextBox1.Text = MyReader.Item("Dieties")
                            Panel2.Visible = True
                            ' Saving the drawn card, its text and language makes the next call for
                            ' this mobile take the first branch and show the same card.
                            Call executenonquery("Insert into SveDity(Dty,L,mbl,Crd)values('" & MyReader.Item("Dieties").ToString.Replace("'", "''") & "','" & Mdi.Label10.Text.Replace("'", "''") & "'," & MblValue() & ",'" & MyReader.Item("CardNo") & "')")
                        End If
                    End If
                Else
                    Call executereader("Select * From Cards where Id=" & 21 & "")
                    If MyReader.Read = True Then
                        If Mdi.Eng.Checked = True Then
                            Call executereader("Select * from CardValue where CardNo=" & MyReader.Item("Card") & "")
                        Else
                            Call executereader("Select * from CardValueH where CardNo=" & MyReader.Item("Card") & "")
                        End If
                        If MyReader.Read = True Then
                            card(MyReader.Item("CardNo"))
                            RichTextBox1.Text = MyReader.Item("Dieties")
                            Panel2.Visible = True
                            Call executenonquery("Insert into SveDity(Dty,L,mbl,Crd)values('" & MyReader.Item("Dieties").ToString.Replace("'", "''") & "','" & Mdi.Label10.Text.Replace("'", "''") & "'," & MblValue() & ",'" & MyReader.Item("CardNo") & "')")
                        End If
                    End If
                End If
            End If
            Dim rowCount As Integer
            ' Prnt keeps one row per question text. An empty table starts at Id 1, and otherwise a
            ' row with the same Qsn is replaced by a new row with the next Id.
            rowCount = Module1.execute_scalar("Select count(Id) from Prnt")
            If rowCount < 1 Then
                Module1.executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Qsn.Text.Replace("'", "''") & "','" & Mdi.Label10.Text.Replace("'", "''") & "','" & RichTextBox1.Text.Replace("'", "''") & "','" & Mdi.Nme.Text.Replace("'", "''") & "','" & Mdi.Mbl.Text.Replace("'", "''") & "','" & 1 & "')")
            Else
                ' maxId is read before the delete below, so the new Id follows the old maximum. With
                ' Ids 1, 2 and 3, where 3 has the same Qsn, row 3 is deleted and the new row still
                ' gets Id 4.
                Dim maxId As Integer = Module1.execute_scalar("Select max(Id) from Prnt")
                Module1.executenonquery("Delete * from Prnt where Qsn='" & Qsn.Text.Replace("'", "''") & "'")
                Module1.executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Qsn.Text.Replace("'", "''") & "','" & Mdi.Label10.Text.Replace("'", "''") & "','" & RichTextBox1.Text.Replace("'", "''") & "','" & Mdi.Nme.Text.Replace("'", "''") & "','" & Mdi.Mbl.Text.Replace("'", "''") & "','" & maxId + 1 & "')")
            End If
            ' Reached only when no exception was thrown above. This counter selects between Cards
            ' rows 42 and 21 on later calls.
            qsnCountr += 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs once when the form opens. It mirrors the label logic in Button1_Click, localises the
    ''' texts, and sets the zodiac picture before enabling the deck.
    ''' </summary>
    Private Sub Dieties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            ' Keeps the form 80 pixels shorter and 40 pixels narrower than the Mdi window.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40
            ' When English is checked, Latin fonts and an English prompt are used. Otherwise the
            ' question and answer boxes switch to the FS Hindi font, in which the Hindi prompt is
            ' written.
            If Mdi.Eng.Checked = True Then
                Qsn.Font = New Font("Nina", 9.75, FontStyle.Bold)
                RichTextBox1.Font = New Font("Arial", 12.75, FontStyle.Regular, GraphicsUnit.Point, 0)
                Qsn.Text = "Your Diety :"
            Else
                Qsn.Font = New System.Drawing.Font("FS Hindi", 13, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                RichTextBox1.Font = New System.Drawing.Font("FS Hindi", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Qsn.Text = "vkidh nsoh ;k nsork ¢"
            End If
            Mbl.Text = Mdi.Label3.Text
            Label4.BringToFront()
            UserInformation.Close()
            ' Month and Day are integers compared with string literals, and the strings are
            ' converted to numbers, so "19" acts as 19. In each month, days after the cutoff get
            ' the sign that starts in that month, and earlier days get the sign ending there. For
            ' example, 20 January gives Aquarius because 20 > 19, 19 January gives Capricorn, and
            ' 21 December gives Capricorn.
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
            ' Panel1 is re-enabled here after the reveal pass of Button1_Click disabled it.
            Label4.Text = "Click On The Deck To Shuffle" : Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Parses Mdi.Mbl as a whole number and formats it back with the invariant culture, so only
    ''' digits and an optional sign reach the SQL text. For example, " 0098 " becomes "98". Text
    ''' that is not a number, or that exceeds the Long range, throws, and the caller's Catch shows
    ''' the message.
    ''' </summary>
    Private Function MblValue() As String
        Return Long.Parse(Mdi.Mbl.Text.Trim(), Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Shared by all twelve zodiac pictures. The hand cursor is set on Panel1, the container,
    ''' rather than on the picture hovered.
    ''' </summary>
    Private Sub PPisces_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PPisces.MouseHover, PTaurus.MouseHover, PAries.MouseHover, PCancer.MouseHover, PAquarius.MouseHover, PCapricorn.MouseHover, PGemini.MouseHover, PSagittarius.MouseHover, PScorpio.MouseHover, PLibra.MouseHover, PLeo.MouseHover, PVirgo.MouseHover
        Panel1.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Brings picture P1 to P52 to the front for card numbers 1 to 52, and any other value changes
    ''' nothing. Callers pass database fields, which are converted implicitly to Integer.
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
    ''' Passes the same sender and event arguments on to CardShuffle's handler, so both forms share
    ''' one link action.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
