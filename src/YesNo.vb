''' <summary>
''' The Yes Or No screen (Mdi.Label1 "3"). After the deck is shuffled a question is picked from
''' Mdi's Questions menu, which sets ComboBox1.Text, and its yes/no answer is shown with a card.
''' </summary>
Public Class YesNo
    ''' <summary>
    ''' k counts reveals for this form instance. It starts at 1, so the first reveal reads "1 Time".
    ''' </summary>
    Dim k As Integer = 1
    ''' <summary>
    ''' Clicking any sign picture works the same as Button1. The first click shuffles once per
    ''' client (Mdi.Label9); the reveal then offers Mdi's Questions menu.
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, PScorpio.Click, PSagittarius.Click, PPisces.Click, PCapricorn.Click, PAries.Click, PAquarius.Click, PTaurus.Click, PLibra.Click, PGemini.Click, PCancer.Click, PLeo.Click, PVirgo.Click
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            Refresh()
            RichTextBox1.Text = "" : Label5.BringToFront() : RichTextBox1.Visible = False
            Refresh()
            Dim a(0 To 52) As Integer : Dim b, d As Integer : d = 0
            If Not Mdi.Label9.Text = "1" Then
                Do Until d = 52
                    d += 1 : Randomize()
                    If d Mod 5 = 0 Then
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                    End If
                    ProgressBar1.Value = (1.9 * d)
ag:
                    b = CInt(Int(Rnd() * 52) + 1)
                    If a(b) = b Then GoTo ag
                    a(b) = b
                Loop
                ' The flag is set before the recursive call, so the second call reveals.
                Mdi.Label9.Text = "1"
                Button1_Click(sender, e)
            Else
                Label1.Text = k & " Times" : k = k + 1
                If Label1.Text = "1 Times" Then Label1.Text = "1 Time"
                Panel1.Enabled = False
                Label4.Visible = False : Label5.Visible = False
                ' Mdi offers the Yes/No questions only while its Label5 reads "Yes"; the menu is
                ' shown here too, as Mdi checks Label5 only when it opens this screen.
                Mdi.Label5.Text = "Yes"
                Mdi.QuestionsToolStripMenuItem2.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mdi's y1..y12 select their question in ComboBox1 by its Text, and OtrQsn's Ok selects "Other".
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If ComboBox1.SelectedIndex <> -1 Then
                Button3_Click(sender, e)
                ' Every typed question selects "Other", so the selection is cleared for the next
                ' typed question to select it again.
                If ComboBox1.Text = "Other" Then ComboBox1.SelectedIndex = -1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the answer to the question in ComboBox1 and keeps it in SaveYsNo and Prnt.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' For "Other" the question is the text typed in OtrQsn.
            Qsn.Text = ComboBox1.Text
            If ComboBox1.Text = "Other" Then Qsn.Text = OtrQsn.Question
            ' As on Your Diety, the card comes from a fixed row of Cards and not from the shuffle:
            ' Id 42 while qsnCountr is below 1, Id 21 after that.
            Dim Id As Integer = 21
            If qsnCountr < 1 Then Id = 42
            If Mdi.Eng.Checked = True Then
                executereader("Select * from CardValue where CardNo=(Select Card from Cards where Id=?)", Id)
            Else
                executereader("Select * from CardValueH where CardNo=(Select Card from Cards where Id=?)", Id)
            End If
            If MyReader.Read = True Then
                card(MyReader.Item("CardNo"))
                RichTextBox1.Text = MyReader.Item("YsNo")
                Panel2.Visible = True
                ' SaveYsNo keeps one answer per question, with the card's name in Card.
                executenonquery("Delete * from SaveYsNo where Q=?", Qsn.Text)
                executenonquery("Insert into SaveYsNo(Q,ans,Card) values(?,?,?)", Qsn.Text, RichTextBox1.Text, MyReader.Item("CardVlu"))
            End If
            If Mdi.Eng.Checked = True Then
                executenonquery("Update Ques set Stts1=? where Q1=?", True, ComboBox1.Text)
            Else
                executenonquery("Update QuesH set Stts1=? where Q1=?", True, ComboBox1.Text)
            End If
            ' One print row per question: a repeated question replaces its row and takes the next Id.
            Dim Mxc As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, Mxc + 1)
            qsnCountr += 1
            RichTextBox1.Visible = True : Qsn.Visible = True : Label3.Visible = True : Label7.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub YesNo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40
            If Mdi.Eng.Checked = True Then
                Qsn.Font = New Font("Nina", 9.75, FontStyle.Bold)
                RichTextBox1.Font = New Font("Arial", 12.75, FontStyle.Regular, GraphicsUnit.Point, 0)
            Else
                Qsn.Font = New System.Drawing.Font("FS Hindi", 13, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                RichTextBox1.Font = New System.Drawing.Font("FS Hindi", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            End If
            Mbl.Text = Mdi.Label3.Text
            Label4.BringToFront()
            UserInformation.Close()
            ' Month and Day are compared with strings that convert to numbers, so the comparisons
            ' are numeric. Each day in these tests is the last day of the earlier sign. For
            ' example, 19 January gives Capricorn and 20 January gives Aquarius.
            If Mdi.txtd.Value.Month = "1" Then
                If Mdi.txtd.Value.Day > "19" Then
                    Sign.Text = "Aquarius"
                    ' All twelve sign pictures fill Panel1 on top of each other. Bringing one to
                    ' the front is what shows that sign.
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

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
