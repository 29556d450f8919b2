Public Class Rltn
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
            ' One print row per question: a repeated question replaces its row. Mxc is read before the
            ' delete, and is 0 while Prnt is empty.
            Dim Mxc As Integer = execute_scalar("Select max(Id) from Prnt")
            executenonquery("Delete * from Prnt where Qsn=?", Qsn.Text)
            executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", Qsn.Text, Mdi.Label10.Text, RichTextBox1.Text, Mdi.Nme.Text, Mdi.Mbl.Text, Mxc + 1)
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
            ' The deck shows the client's sign: the picture brought to the front is the one seen.
            If Mdi.txtd.Value.Month = "1" Then
                If Mdi.txtd.Value.Day > "19" Then
                    PAquarius.BringToFront()
                Else
                    PCapricorn.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "2" Then
                If Mdi.txtd.Value.Day > "18" Then
                    PPisces.BringToFront()
                Else
                    PAquarius.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "3" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PAries.BringToFront()
                Else
                    PPisces.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "4" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PTaurus.BringToFront()
                Else
                    PAries.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "5" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PGemini.BringToFront()
                Else
                    PTaurus.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "6" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PCancer.BringToFront()
                Else
                    PGemini.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "7" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PLeo.BringToFront()
                Else
                    PCancer.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "8" Then
                If Mdi.txtd.Value.Day > "21" Then
                    PVirgo.BringToFront()
                Else
                    PLeo.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "9" Then
                If Mdi.txtd.Value.Day > "22" Then
                    PLibra.BringToFront()
                Else
                    PVirgo.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "10" Then
                If Mdi.txtd.Value.Day > "22" Then
                    PScorpio.BringToFront()
                Else
                    PLibra.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "11" Then
                If Mdi.txtd.Value.Day > "22" Then
                    PSagittarius.BringToFront()
                Else
                    PScorpio.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "12" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PCapricorn.BringToFront()
                Else
                    PSagittarius.BringToFront()
                End If
            End If
            Label4.Text = "Click On The Deck To Shuffle" : Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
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
