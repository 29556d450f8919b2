' Handles a reading on the FNum form when Button3 is clicked. It rebuilds the work tables Crd2 and
' FvDyWk from Cards, then takes the lowest and highest card numbers in the 27–39 Id band that are
' not in a fixed exclusion list. Each card's Stnth, CardNo and vlu are looked up in CardValue or
' CardValueH, depending on Mdi.Eng. It compares the two cards and writes a favorable/unfavorable
' message, sometimes with a race number, into RichTextBox1, then either starts Timer1 or calls
' card. Every lookup reads through the one shared MyReader, so each Read must directly follow its
' executereader call. The finished answer is saved in Prnt.
Partial Public Class FNum
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The steps run in a fixed order: table rebuild, then ranking, then the two card lookups, then
    ''' the message, then the Prnt record. The message branches depend on Min, Mx, T1, T2, Card1 and
    ''' Card2, which the lookups set.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try

            ' VB sets Integer locals to zero, so M1, M2, T1 and T2 stay 0 if their Read finds no
            ' row. A comparison such as T1 = T2 then works on those zeros.
            Dim Min, Mx, T1, T2, Card1, Card2, I1, I2, M1, M2, Mini, i As Integer

            Min = 0
            Mx = 0
            Card1 = 0
            Card2 = 0
            I1 = 0
            I2 = 0
            Mini = 1





            ' Crd2 is refilled from Cards on every click, so the later Crd2 lookups by Card see
            ' the current Cards rows and not those from an earlier click.
            executenonquery("Delete * from Crd2")
            executenonquery("Insert into Crd2 select * from Cards")

            ' Only Crd2 rows with Id 27 to 39 are copied, so FvDyWk holds at most 13 rows, with
            ' each Str holding that row's Card value.
            executenonquery("Delete * from FvDyWk")
            executenonquery("Insert into FvDyWk(ID,Str) Select Id,Card From Crd2 where ID>26 And Id<40 order by card")


            ' Ranking starts here: the row with the smallest Str is given ID 1, replacing the Id
            ' it was copied with.
            Mini = execute_scalar("Select min(Str) from FvDyWk")
            executenonquery("Update FvDyWk set ID=1 where Str=" & Mini & "")


            Dim x As Integer

            ' Each pass finds the next larger Str and gives it rank x. For example, Str values 5,
            ' 9 and 40 get IDs 1, 2 and 3. Update matches every row with that Str, so equal Str
            ' values share one rank.
            For x = 2 To 13
                Mini = execute_scalar("Select min(Str) from FvDyWk where str> " & Mini & "")
                executenonquery("Update FvDyWk set ID=" & x & " where Str=" & Mini & "")
            Next



            ' The test compares the smallest Str with 27, but both outcomes run the same lookup of
            ' the lowest card that is outside the exclusion list.
            If execute_scalar("Select min(Str) from FvDyWk") < 27 Then


                If Mdi.Eng.Checked = True Then
                    ' The card chosen is the smallest Str that is not one of the sixteen listed
                    ' values. CardValue is used when Mdi.Eng is checked, CardValueH otherwise.
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select min(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select min(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                End If

                ' Card1 and M1 both take CardNo. Card1 is later handed to c and the message
                ' lookups, and M1 is used only for the Crd2 race-number lookup.
                If MyReader.Read() Then
                    Min = MyReader.Item("Stnth")
                    Card1 = MyReader.Item("CardNo")
                    M1 = MyReader.Item("CardNo")
                    T1 = MyReader.Item("vlu")
                End If


            Else

                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select min(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select min(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                End If


                If MyReader.Read() Then
                    Min = MyReader.Item("Stnth")
                    Card1 = MyReader.Item("CardNo")
                    M1 = MyReader.Item("CardNo")
                    T1 = MyReader.Item("vlu")
                End If

            End If

            ' The mirror of the lowest-card lookup: the largest Str outside the same exclusion
            ' list gives Mx, Card2, M2 and T2.
            If execute_scalar("Select max(Str) from FvDyWk") < 27 Then


                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select max(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select max(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                End If


                ' If no CardValue row matches, Mx, Card2, M2 and T2 keep their earlier values of
                ' zero.
                If MyReader.Read() Then
                    Mx = MyReader.Item("Stnth")
                    Card2 = MyReader.Item("CardNo")
                    M2 = MyReader.Item("CardNo")
                    T2 = MyReader.Item("vlu")

                End If


            Else

                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & execute_scalar("Select max(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & execute_scalar("Select max(Str) from FvDyWk where Str not in(1,2,3,13,14,15,16,26,27,28,29,39,40,41,42,52)") & "")
                End If

                If MyReader.Read() Then
                    Mx = MyReader.Item("Stnth")
                    Card2 = MyReader.Item("CardNo")
                    M2 = MyReader.Item("CardNo")
                    T2 = MyReader.Item("vlu")

                End If

            End If

            ' Timer1_Tick alternates these two cards.
            c = Card1
            c1 = Card2

            ' When both cards have the same vlu, every branch below is skipped and the final Else
            ' shows only the favorable message for Card1.
            If Not T1 = T2 Then


                ' Min > Mx means the lowest-numbered card has the greater Stnth, so Card1 is
                ' reported favorable and Card2 unfavorable.
                If Min > Mx Then
                    ' Card2 above 26 decides whether Timer1 runs with both cards. Otherwise card
                    ' is called with Card1 alone.
                    If Card2 > 26 Then

                        ' Timer1_Tick is also called directly, so its first step happens now
                        ' instead of after the timer interval.
                        Timer1.Enabled = True
                        Timer1_Tick(sender, e)

                        ' The first message uses "=", replacing any text from an earlier question.
                        ' If this Read finds no row, the appends below add to the old text
                        ' instead.
                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & Card1 & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & Card1 & "")
                        End If

                        If MyReader.Read() Then
                            If Mdi.Eng.Checked = True Then
                                RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Favorable For You"
                            Else
                                RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " ’kqÒ gS"
                            End If

                            Panel2.Visible = True

                        End If

                        ' Card2's vlu is appended as the unfavorable number. For the non-English
                        ' text, the translated strings are used unchanged.
                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & Card2 & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & Card2 & "")
                        End If

                        If MyReader.Read() Then
                            If Mdi.Eng.Checked = True Then
                                RichTextBox1.Text = RichTextBox1.Text & " And " & "Number " & MyReader.Item("vlu") & " Is Unfavorable For You"
                            Else
                                RichTextBox1.Text = RichTextBox1.Text & " vkSj " & "vad " & MyReader.Item("vlu") & " v’kqÒ gSA"
                            End If

                            Panel2.Visible = True
                        End If

                        ' Race number: the first Crd2 row whose Card equals M1 is read. An even Id
                        ' gives T1 + 9 and an odd Id gives T1. For example, with T1 = 3, Id 28
                        ' shows 12 and Id 29 shows 3.
                        executereader("Select * from Crd2 where Card=" & M1 & "")
                        If MyReader.Read() Then

                            If MyReader.Item("Id") Mod 2 = 0 Then
                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 + 9 & ")"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 + 9 & "½"
                                End If

                            Else
                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 & ")"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 & "½"
                                End If

                            End If


                        End If


                    Else

                        ' This path does not enable Timer1 here. It passes only Card1 to card, and
                        ' the message names only the favorable number.
                        card(Card1)

                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & Card1 & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & Card1 & "")
                        End If

                        If MyReader.Read() Then
                            If Mdi.Eng.Checked = True Then
                                RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Favorable For You"
                            Else
                                RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " ’kqÒ gS"
                            End If

                            Panel2.Visible = True

                        End If

                        ' The race number again comes from the parity of M1's Id in Crd2, applied
                        ' to T1.
                        executereader("Select * from Crd2 where Card=" & M1 & "")
                        If MyReader.Read() Then

                            If MyReader.Item("Id") Mod 2 = 0 Then

                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 + 9 & ")"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 + 9 & "½"
                                End If

                            Else

                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 & ")"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 & "½"
                                End If

                            End If


                        End If


                    End If

                ElseIf Min = Mx Then


                    ' Equal Stnth with Card1 below 27 gets both numbers plus a race number. Card1
                    ' of 27 or more falls to the Else, which gives no race number.
                    If Card1 < 27 Then
                        ' And binds tighter than Or, so this holds only for the exact pairs
                        ' (13,52), (25,38) and (26,39). For example, Card1 = 13 with Card2 = 38
                        ' takes the Else.
                        If Card1 = 13 And Card2 = 52 Or Card1 = 25 And Card2 = 38 Or Card1 = 26 And Card2 = 39 Then
                            Timer1.Enabled = True
                            Timer1_Tick(sender, e)

                            If Mdi.Eng.Checked = True Then
                                executereader("Select * from CardValue where CardNo=" & Card1 & "")
                            Else
                                executereader("Select * from CardValueH where CardNo=" & Card1 & "")
                            End If

                            If MyReader.Read() Then
                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Favorable For You"
                                Else
                                    RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " ’kqÒ gS"
                                End If

                                Panel2.Visible = True

                            End If

                            If Mdi.Eng.Checked = True Then
                                executereader("Select * from CardValue where CardNo=" & Card2 & "")
                            Else
                                executereader("Select * from CardValueH where CardNo=" & Card2 & "")
                            End If

                            If MyReader.Read() Then
                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = RichTextBox1.Text & " And " & "Number " & MyReader.Item("vlu") & " Is Unfavorable For You"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " vkSj " & "vad " & MyReader.Item("vlu") & " v’kqÒ gSA"
                                End If

                                Panel2.Visible = True
                            End If

                            ' For these three pairs, the parity of M1's Id decides between T1 and
                            ' T1 + 9.
                            executereader("Select * from Crd2 where Card=" & M1 & "")
                            If MyReader.Read() Then

                                If MyReader.Item("Id") Mod 2 = 0 Then

                                    If Mdi.Eng.Checked = True Then
                                        RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 + 9 & ")"
                                    Else
                                        RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 + 9 & "½"
                                    End If

                                Else

                                    If Mdi.Eng.Checked = True Then
                                        RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 & ")"
                                    Else
                                        RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 & "½"
                                    End If

                                End If

                            End If

                        Else
                            ' The other ties show the same favorable/unfavorable message as the
                            ' three pairs, then take the race number from M2's Id.
                            Timer1.Enabled = True
                            Timer1_Tick(sender, e)

                            If Mdi.Eng.Checked = True Then
                                executereader("Select * from CardValue where CardNo=" & Card1 & "")
                            Else
                                executereader("Select * from CardValueH where CardNo=" & Card1 & "")
                            End If

                            If MyReader.Read() Then
                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Favorable For You"
                                Else
                                    RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " ’kqÒ gS"
                                End If

                                Panel2.Visible = True

                            End If

                            If Mdi.Eng.Checked = True Then
                                executereader("Select * from CardValue where CardNo=" & Card2 & "")
                            Else
                                executereader("Select * from CardValueH where CardNo=" & Card2 & "")
                            End If

                            If MyReader.Read() Then
                                If Mdi.Eng.Checked = True Then

                                    RichTextBox1.Text = RichTextBox1.Text & " And " & "Number " & MyReader.Item("vlu") & " Is Unfavorable For You"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " vkSj " & "vad " & MyReader.Item("vlu") & " v’kqÒ gSA"
                                End If

                                Panel2.Visible = True
                            End If

                        ' Only the other ties come here, as the three pairs have their race number
                        ' already. The parity of M2's Id in Crd2 chooses between T1 and T1 + 9.
                        executereader("Select * from Crd2 where Card=" & M2 & "")
                        If MyReader.Read() Then
                            If MyReader.Item("Id") Mod 2 = 0 Then

                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 + 9 & ")"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 + 9 & "½"
                                End If

                            Else

                                If Mdi.Eng.Checked = True Then
                                    RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T1 & ")"
                                Else
                                    RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T1 & "½"
                                End If

                            End If

                        End If
                        End If

                    Else
                        ' A tie with Card1 of 27 or more shows both numbers but appends no race
                        ' number.
                        Timer1.Enabled = True
                        Timer1_Tick(sender, e)


                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & Card1 & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & Card1 & "")
                        End If


                        If MyReader.Read() Then
                            If Mdi.Eng.Checked = True Then
                                RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Favorable For You"
                            Else
                                RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " ’kqÒ gS"
                            End If

                            Panel2.Visible = True

                        End If

                        If Mdi.Eng.Checked = True Then
                            executereader("Select * from CardValue where CardNo=" & Card2 & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & Card2 & "")
                        End If



                        If MyReader.Read() Then

                            If Mdi.Eng.Checked = True Then
                                RichTextBox1.Text = RichTextBox1.Text & " And " & "Number " & MyReader.Item("vlu") & " Is Unfavorable For You"
                            Else
                                RichTextBox1.Text = RichTextBox1.Text & " vkSj " & "vad " & MyReader.Item("vlu") & " v’kqÒ gSA"
                            End If

                            Panel2.Visible = True

                        End If

                    End If


                ElseIf Card1 > 26 Then

                    ' Here Min < Mx, so Card1 still comes first as favorable and Card2 as
                    ' unfavorable. The race number switches to T2 and the parity of M2's Id.
                    Timer1.Enabled = True
                    Timer1_Tick(sender, e)


                    If Mdi.Eng.Checked = True Then
                        executereader("Select * from CardValue where CardNo=" & Card1 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & Card1 & "")
                    End If


                    If MyReader.Read() Then
                        If Mdi.Eng.Checked = True Then
                            RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Favorable For You"
                        Else
                            RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " ’kqÒ gS"
                        End If

                        Panel2.Visible = True

                    End If


                    If Mdi.Eng.Checked = True Then
                        executereader("Select * from CardValue where CardNo=" & Card2 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & Card2 & "")
                    End If


                    If MyReader.Read() Then

                        If Mdi.Eng.Checked = True Then
                            RichTextBox1.Text = RichTextBox1.Text & " And " & "Number " & MyReader.Item("vlu") & " Is Unfavorable For You"
                        Else
                            RichTextBox1.Text = RichTextBox1.Text & " vkSj " & "vad " & MyReader.Item("vlu") & " v’kqÒ gSA"
                        End If

                        Panel2.Visible = True
                    End If

                    ' For example, with T2 = 5, an even Id for M2 shows race 14 and an odd Id
                    ' shows race 5.
                    executereader("Select * from Crd2 where Card=" & M2 & "")
                    If MyReader.Read() Then

                        If MyReader.Item("Id") Mod 2 = 0 Then

                            If Mdi.Eng.Checked = True Then
                                RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T2 + 9 & ")"
                            Else
                                RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T2 + 9 & "½"
                            End If

                        Else

                            If Mdi.Eng.Checked = True Then
                                RichTextBox1.Text = RichTextBox1.Text & " (Race No is " & T2 & ")"
                            Else
                                RichTextBox1.Text = RichTextBox1.Text & " ¼jsl uEcj " & T2 & "½"
                            End If

                        End If

                    End If

                Else

                    ' Min < Mx with Card1 of 26 or below passes Card2 to card without enabling
                    ' Timer1. The text starts with Card2's number marked unfavorable and has no
                    ' favorable part.
                    card(Card2)


                    If Mdi.Eng.Checked = True Then
                        executereader("Select * from CardValue where CardNo=" & Card2 & "")
                    Else
                        executereader("Select * from CardValueH where CardNo=" & Card2 & "")
                    End If

                    If MyReader.Read() Then

                        If Mdi.Eng.Checked = True Then
                            RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Unfavorable For You"
                        Else
                            RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " v’kqÒ gSA "
                        End If

                        Panel2.Visible = True

                    End If

                End If

            Else

                ' Equal vlu values reach this path: card gets Card1 and only the favorable message
                ' is written.
                card(Card1)


                If Mdi.Eng.Checked = True Then
                    executereader("Select * from CardValue where CardNo=" & Card1 & "")
                Else
                    executereader("Select * from CardValueH where CardNo=" & Card1 & "")
                End If


                If MyReader.Read() Then
                    If Mdi.Eng.Checked = True Then
                        RichTextBox1.Text = "Number " & MyReader.Item("vlu") & " Is Favorable For You"
                    Else
                        RichTextBox1.Text = "vad " & MyReader.Item("vlu") & " ’kqÒ gS"
                    End If

                    Panel2.Visible = True

                End If

            End If

            ' Prnt keeps one row per question text. The count decides whether the new row's Id
            ' starts at 1 or follows the current maximum.
            i = execute_scalar("Select count(Id) from Prnt")
            If i < 1 Then

                ' Single quotes in each text are doubled so they stay inside the SQL string
                ' literals.
                executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Replace(Qsn.Text, "'", "''") & "','" & Replace(Mdi.Label10.Text, "'", "''") & "','" & Replace(RichTextBox1.Text, "'", "''") & "','" & Replace(Mdi.Nme.Text, "'", "''") & "','" & Replace(Mdi.Mbl.Text, "'", "''") & "','" & 1 & "')")

            Else

                ' The maximum is read before the delete, so Ids keep growing. For example, with
                ' Ids 1, 2 and 3 where row 3 holds this question, row 3 is removed and the new row
                ' gets Id 4.
                Dim maxId As Integer = execute_scalar("Select max(Id) from Prnt")

                ' An earlier answer to the same question text is removed, so the insert below
                ' replaces it rather than adding a duplicate.
                executenonquery("Delete * from Prnt where Qsn='" & Replace(Qsn.Text, "'", "''") & "'")

                executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Replace(Qsn.Text, "'", "''") & "','" & Replace(Mdi.Label10.Text, "'", "''") & "','" & Replace(RichTextBox1.Text, "'", "''") & "','" & Replace(Mdi.Nme.Text, "'", "''") & "','" & Replace(Mdi.Mbl.Text, "'", "''") & "','" & maxId + 1 & "')")
            End If
            ' Starting the selection at the text length puts the caret at the end of the message
            ' with nothing selected.
            RichTextBox1.Select(RichTextBox1.Text.Length, RichTextBox1.Text.Length)
            ' qsnCountr only grows when every step above succeeded, because an exception jumps
            ' straight to the Catch.
            qsnCountr += 1

        Catch ex As Exception
            ' Any failure, whether a database call or an Item value that cannot become an Integer,
            ' only shows its message. Table changes and text already written before the failure
            ' are kept.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
