''' <summary>
''' Success or failure: after the shuffle, each question typed in ScsOtrQ is answered with a card
''' and its Scs text.
''' </summary>
Public Class ScsFlr
    Inherits ReadingScreen

    Public Sub New()
        Text = "Success Or Failure"
        Qsn.Text = "Question"
    End Sub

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
                ' Disabling the deck stops a second click from shuffling again. ScsFlr_Load
                ' is where it is enabled again.
                Panel1.Enabled = False
                Label4.Visible = False : Label5.Visible = False
                ' The deck is shuffled, so Mdi offers the Questions menu on this screen from now on.
                Mdi.Label7.Text = "Yes" : Mdi.QsnMenuTool.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' ScsOtrQ's Ok selects "Other"; the selection is cleared after the answer, so each question
    ''' from ScsOtrQ selects it again.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Other" Then
            Button3_Click(sender, e)
            ComboBox1.SelectedIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Answers ScsOtrQ.Question. The card comes from a fixed row of Cards and not from the shuffle:
    ''' Id 16 while qsnCountr is below 1, Id 29 after that.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Qsn.Text = ScsOtrQ.Question
            Dim Id As Integer = 29
            If qsnCountr < 1 Then Id = 16
            If Mdi.Eng.Checked = True Then
                executereader("Select * from CardValue where CardNo=(Select Card from Cards where Id=?)", Id)
            Else
                executereader("Select * from CardValueH where CardNo=(Select Card from Cards where Id=?)", Id)
            End If
            If MyReader.Read = True Then
                ShowCard(Me, MyReader.Item("CardNo"))
                RichTextBox1.Text = MyReader.Item("Scs")
                Panel2.Visible = True
            End If
            ' One Prnt row per question: a repeated question replaces its row, and the new Id
            ' follows the old maximum.
            Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, maxId + 1)
            RichTextBox1.Visible = True : Qsn.Visible = True : Label3.Visible = True : Label7.Visible = True
            qsnCountr += 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ScsFlr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            ShowSunSign(Me, Nothing)
            ' This re-enables the deck that Button1_Click disables after a reveal.
            Label4.Text = "Click On The Deck To Shuffle" : Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PPisces_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PPisces.MouseHover, PTaurus.MouseHover, PAries.MouseHover, PCancer.MouseHover, PAquarius.MouseHover, PCapricorn.MouseHover, PGemini.MouseHover, PSagittarius.MouseHover, PScorpio.MouseHover, PLibra.MouseHover, PLeo.MouseHover, PVirgo.MouseHover
        Panel1.Cursor = Cursors.Hand
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
