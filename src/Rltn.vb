Public Class Rltn
    Inherits ReadingScreen

    Public Sub New()
        Text = "Relationship"
        Qsn.Text = ""
    End Sub

    ''' <summary>
    ''' Clicking the deck (the client's sign picture) shuffles once per client; Mdi calls this too
    ''' when the screen opens after the shuffle. The reading waits for a relation from Mdi's
    ''' Relation With menu.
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
            RichTextBox1.Text = "" : Label5.BringToFront() : RichTextBox1.Visible = False
            Refresh()
            Dim d As Integer = 0
            If Not Mdi.Label9.Text = "1" Then
                ' The demo's cards come from fixed Cards rows, so the shuffle only shakes the deck.
                Do Until d = 52
                    d += 1
                    If d Mod 5 = 0 Then
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y - 10)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y)
                        Panel1.Location = New Point(Panel1.Location.X, Panel1.Location.Y + 10)
                    End If
                Loop
                ' Setting the flag first sends the second call into the Else branch.
                Mdi.Label9.Text = "1"
                Button1_Click(sender, e)
            Else
                Label4.BringToFront()
                ' Disabling the deck stops a second click. Rltn_Load enables it again.
                Panel1.Enabled = False
                Label4.Visible = False : Label5.Visible = False
                ' Label6 "Yes" makes Mdi offer the Relation With menu whenever this screen is shown.
                Mdi.Label6.Text = "Yes"
                Mdi.RelationWithToolStripMenuItem.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mdi's Relation With menu, or OtrQsn for the specific person, selects the relation in ComboBox1.
    ''' Its reading comes from the Cards row whose Id is the relation's ID, a fixed demo result.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If ComboBox1.SelectedIndex = -1 Then Exit Sub
            If Mdi.Eng.Checked = True Then
                executenonquery("Update Rltnshp set Stts=? where RltnWth=?", True, ComboBox1.Text)
                executereader("Select * from CardValue where CardNo=?", execute_scalar("Select Card from Cards where Id=?", execute_scalar("Select ID from Rltnshp where RltnWth=?", ComboBox1.Text)))
            Else
                executenonquery("Update RltnshpH set Stts=? where RltnWth=?", True, ComboBox1.Text)
                executereader("Select * from CardValueH where CardNo=?", execute_scalar("Select Card from Cards where Id=?", execute_scalar("Select ID from RltnshpH where RltnWth=?", ComboBox1.Text)))
            End If
            If MyReader.Read = True Then
                card(MyReader.Item("CardNo"))
                RichTextBox1.Text = MyReader.Item("Rltn")
                Panel2.Visible = True
                If ComboBox1.Text = "A Specific Or Undisclosed Person" Or ComboBox1.Text = "d¨bZ foÓsÔ ;k xqIr O;fDr" Then
                    ' The specific person's question is the one typed in OtrQsn. Mdi reads this row
                    ' back when that entry is chosen again.
                    Qsn.Text = FQ
                    executenonquery("Insert into SaveYsNo(Q,ans,Card) values(?,?,?)", FQ, RichTextBox1.Text, MyReader.Item("CardVlu"))
                Else
                    Qsn.Text = ComboBox1.Text
                End If
            End If
            RichTextBox1.Visible = True : Qsn.Visible = True : Label3.Visible = True : Label7.Visible = True
            ' One print row per question: a repeated question replaces its row. maxId is read before the
            ' delete, and is 0 while Prnt is empty.
            Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, maxId + 1)
            qsnCountr += 1
            ' Unselected after each reading, so choosing the same relation again reads it again.
            ComboBox1.SelectedIndex = -1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Rltn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            Label4.Text = "Click On The Deck To Shuffle" : Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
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
