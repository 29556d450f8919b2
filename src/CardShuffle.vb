''' <summary>
''' Know Your Future: the client shuffles the deck once, then picks questions from Mdi's Questions
''' menu (q1 to q12 set ComboBox1.Text). The other reading screens were copied from this one.
''' </summary>
Public Class CardShuffle
    Inherits ReadingScreen

    Public Sub New()
        Text = "Know Your Future"
    End Sub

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
            Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, maxId + 1)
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
            ShowSunSign(Me, Sign)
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
    ''' Brings card vlu, picture Pvlu, to the front; a value with no picture changes nothing.
    ''' </summary>
    Public Sub card(ByVal vlu As Integer)
        ShowCard(Me, vlu)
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
