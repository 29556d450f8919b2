''' <summary>
''' Know Your Future: the client shuffles the deck once, then picks questions from Mdi's Questions
''' menu (q1 to q12 set ComboBox1.Text). The other reading screens were copied from this one.
''' </summary>
Public Class CardShuffle
    ''' <summary>
    ''' Clicking any sign picture (the deck) shuffles. Mdi also runs it when Mdi.Label9 is "1".
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PScorpio.Click, PSagittarius.Click, PPisces.Click, PCapricorn.Click, PAries.Click, PAquarius.Click, PTaurus.Click, PLibra.Click, PGemini.Click, PCancer.Click, PLeo.Click, PVirgo.Click
        Try
            ' Label9 holds the shuffle state. While it is "0" the deck has not been shuffled.
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            Refresh()
            Button3.Enabled = True
            RichTextBox1.Text = "" : ComboBox1.Visible = False : Label5.BringToFront() : RichTextBox1.Visible = False
            Refresh()
            Dim a(0 To 52) As Integer : Dim b, d As Integer : d = 0
            If Not Mdi.Label9.Text = "1" Then
                Do Until d = 52
                    d += 1 : Randomize()
                    If d Mod 5 = 0 Then
                        ' Moving up 10 and then down 10 leaves Panel1 where it started. Only the
                        ' redraws in between show the deck shaking, every fifth draw.
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                    End If
ag:
                    b = CInt(Int(Rnd() * 52) + 1)
                    If a(b) = b Then GoTo ag
                    a(b) = b
                Loop
                ' Setting the flag first sends the second call into the Else branch, once.
                Mdi.Label9.Text = "1"
                Button1_Click(sender, e)
            Else
                ' The deck stays disabled until CardShuffle_Load enables it again.
                Label4.BringToFront() : Panel1.Enabled = False
                Label4.Visible = False : Label5.Visible = False
                ' Mdi shows the Questions menu for this screen only while its Label4 reads "Yes".
                Mdi.Label4.Text = "Yes"
                Mdi.clsall()
                Mdi.QuestionsToolStripMenuItem.Visible = True
                Mdi.QuestionsToolStripMenuItem.ShowDropDown()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A question chosen from the Questions menu is answered at once. Refilling the list clears the
    ''' text, which answers nothing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text <> "" Then Button3_Click(sender, e)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Qsn.Text = ComboBox1.Text
            ' A question already asked for this client shows its saved answer and card again.
            executereader("Select * from SaveQA where Q=?", Qsn.Text)
            If MyReader.Read = True Then
                RichTextBox1.Text = MyReader.Item("ans")
                ' Card is read inside the argument, before executereader replaces MyReader.
                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardVlu=?", MyReader.Item("Card"))
                Else
                    executereader("Select * from CardValueH where CardVlu=?", MyReader.Item("Card"))
                End If
                If MyReader.Read = True Then card(MyReader.Item("CardNo"))
            Else
                ' The card comes from a fixed row of Cards and not from the shuffle: Id 4 while
                ' qsnCountr is below 1, Id 36 after that.
                If qsnCountr < 1 Then
                    executereader("Select * From Cards where Id=?", 4)
                Else
                    executereader("Select * From Cards where Id=?", 36)
                End If
                If MyReader.Read = True Then
                    If Mdi.Eng.Checked = True Then
                        executereader("Select * from CardValue where CardNo=?", MyReader.Item("Card"))
                    Else
                        executereader("Select * from CardValueH where CardNo=?", MyReader.Item("Card"))
                    End If
                    If MyReader.Read = True Then
                        card(MyReader.Item("CardNo"))
                        RichTextBox1.Text = MyReader.Item("Ftr")
                        executenonquery("Insert into SaveQA(Q,ans,Card) values(?,?,?)", Qsn.Text, RichTextBox1.Text, MyReader.Item("CardVlu"))
                    End If
                End If
                If Mdi.Eng.Checked = True Then
                    executenonquery("Update Ques set Stts=? where Q=?", True, Qsn.Text)
                Else
                    executenonquery("Update QuesH set Stts=? where Q=?", True, Qsn.Text)
                End If
            End If
            Panel2.Visible = True
            ' One print row per question: a repeat replaces the question's row. The new Id follows
            ' the old maximum (read before the delete; 0 when Prnt is empty).
            Dim Mxc As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, Mxc + 1)
            RichTextBox1.Visible = True : Qsn.Visible = True : Label3.Visible = True : Label7.Visible = True
            ' This puts the caret after the last character of the answer.
            RichTextBox1.Select(RichTextBox1.Text.Length, RichTextBox1.Text.Length)
            qsnCountr += 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CardShuffle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            ' The form is sized from Mdi, 80 pixels shorter and 40 pixels narrower.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40
            If Mdi.Eng.Checked = True Then
                Qsn.Font = New Font("Nina", 9.75, FontStyle.Bold)
                RichTextBox1.Font = New Font("Arial", 12.75, FontStyle.Regular, GraphicsUnit.Point, 0)
            Else
                Qsn.Font = New System.Drawing.Font("FS Hindi", 13, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                RichTextBox1.Font = New System.Drawing.Font("FS Hindi", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            End If
            Label4.BringToFront()
            UserInformation.Close()
            ' All twelve sign pictures fill Panel1 on top of each other. Bringing one to the front
            ' is what shows the client's sun sign on the deck.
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
            ' This re-enables the deck that Button1_Click disables after a shuffle.
            Label4.Text = "Click On The Deck To Shuffle" : Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PPisces_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PPisces.MouseHover, PTaurus.MouseHover, PAries.MouseHover, PCancer.MouseHover, PAquarius.MouseHover, PCapricorn.MouseHover, PGemini.MouseHover, PSagittarius.MouseHover, PScorpio.MouseHover, PLibra.MouseHover, PLeo.MouseHover, PVirgo.MouseHover
        Panel1.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' P1 to P52 fill Panel2 on top of each other, and the one brought to the front is the card
    ''' shown. A value outside 1 to 52 matches no branch, so the card shown before stays in front.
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
    ''' The Main Menu link of every reading screen comes here with that link as sender: the screen
    ''' holding the link closes and Mdi hides the question menus.
    ''' </summary>
    Public Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.LinkClicked
        Try
            CType(sender, Control).FindForm().Close()
            Mdi.clsall()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
