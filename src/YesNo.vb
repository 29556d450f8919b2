''' <summary>
''' The Yes Or No screen (Mdi.Label1 "3"). After the deck is shuffled a question is picked from
''' Mdi's Questions menu, which sets ComboBox1.Text, and its yes/no answer is shown with a card.
''' </summary>
Public Class YesNo
    Inherits ReadingScreen

    Public Sub New()
        Text = "Yes Or No"
        Qsn.Text = "Yes Or No :"
    End Sub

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
            Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, maxId + 1)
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
            ShowSunSign(Me, Sign)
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

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
