Partial Public Class FClr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the favourable and unfavourable colour advice from nine layout positions, shows it in
    ''' RichTextBox1 and stores it in Prnt. Crd2, FvDyWk and Prnt are changed on every click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The click works in a fixed order: Crd2 and FvDyWk are rebuilt, FvDyWk is ranked, the
        ' favourable pass reads low Str values (below 27), the unfavourable pass reads high ones,
        ' and the final text goes to Prnt. Each step reads the tables the earlier steps left, so
        ' the steps cannot be reordered.
        Try
            ' fst_s collects the colours of the examined cards themselves. scnd_s collects the
            ' colours of their neighbours in the layout, which are shown only as a combination.
            ' Both are filled once per pass and reset between the passes.
            Dim fst_s, scnd_s As String
            ' strnth carries the Str chain while IDs are ranked. strthVal is the Str of the card
            ' being examined, qj counts examined cards, and combinations counts qualifying
            ' neighbours since the last reset. mnth serves first as the next ID to assign and
            ' later as a loop variable.
            Dim mnth, strnth, strthVal, i, combinations, qj, yQZ As Integer
            Dim bth As String
            Dim Qn As Integer

            fst_s = ""
            scnd_s = ""
            strnth = 1
            ' With strthVal at 0, the first upward step in the favourable pass picks the lowest
            ' Str above 0.
            strthVal = 0
            qj = 1

            ' yQZ becomes 5 only when the favourable pass finds nothing to recommend. Any other
            ' value lets the unfavourable pass run.
            yQZ = 0
            combinations = 0

            ' Crd2 is rebuilt from Cards on every click, so neighbour lookups by Id see the stored
            ' layout.
            executenonquery("Delete * from Crd2")
            executenonquery("Insert into Crd2 select * from Cards")

            ' FvDyWk is rebuilt on every click because the second pass deletes rows from it.
            executenonquery("Delete * from FvDyWk")
            ' Insertion order does not matter here, because the IDs are reassigned below by Str.
            executenonquery("Insert into FvDyWk(ID,Str) Select Id,Card From Crd2 where ID in(15,16,17,28,29,30,41,42,43) order by card")
            ' The smallest Str starts the ranking chain. Example: Str values 3, 9, 12, 20, 30, 31,
            ' 35, 40 and 50 give 3 as strnth, and 3 receives ID 1.
            strnth = execute_scalar("Select min(Str) from FvDyWk")

            ' IDs are reassigned from 1 to 9 by ascending Str. Rows sharing a Str value get the
            ' same ID, because each step moves to the next strictly larger value.
            executenonquery("Update FvDyWk set ID=1 where Str=" & strnth & "")

            ' ID 1 is already given, so numbering continues at 2.
            mnth = 2

            ' i only counts the eight steps. mnth advances alongside it and is the ID written.
            ' Continuing the example, the step with mnth 2 finds 9 and the step with mnth 9 finds
            ' 50.
            For i = mnth To 9
                ' Each query takes the next Str strictly larger than the last one ranked, so
                ' strnth climbs through the distinct values in order.
                strnth = execute_scalar("Select min(Str) from FvDyWk where str> " & strnth & "")

                executenonquery("Update FvDyWk set ID=" & mnth & " where Str=" & strnth & "")


                mnth += 1
            Next


            ' ch_3 is the lower bound of the favourable loop and stays 0.
            Dim ch_3 As Integer = 0
            Dim ch_2 As Integer

            ' Str below 27 marks the cards of the favourable pass. The unfavourable pass handles
            ' 27 and above, with every set shifted by 26. Example: with low Str 3, 9, 12 and 20,
            ' ch_2 is 4 and the loop runs five times.
            ch_2 = execute_scalar("Select Count(*)from FvDyWk where Str<27")

            ' The loop runs ch_2+1 times, but qj stops handling after three cards. It walks upward
            ' from strthVal 0, so at most the three lowest Str values are examined.
            For mnth = ch_3 To ch_2

                ' Once three cards have been examined, the remaining iterations do nothing.
                If qj < 4 Then

                    ' When fewer than three low cards exist, the walk continues into Str 27 or
                    ' above. Such values match none of the sets below and only advance qj.
                    ' Example: with ch_2 at 1 the loop runs twice, examining the one low card and
                    ' then the lowest high card.
                    strthVal = execute_scalar("Select min(Str) from FvDyWk where Str>" & strthVal & "")

                    ' And binds tighter than Or, so this reads (4 to 11) or (17 to 25). Such a
                    ' card adds its own colour directly to the first list.
                    If strthVal > 3 And strthVal < 12 Or strthVal > 16 And strthVal < 26 Then

                        ' Mdi.Eng.Checked picks CardValue or CardValueH for every lookup and also
                        ' picks the separator for every list. Both tables are queried the same way
                        ' by CardNo.
                        If Mdi.Eng.Checked = True Then
                            ' CardNo is matched against Str, so the Str value names the card whose
                            ' colour F_C is read.
                            executereader("Select * from CardValue where CardNo=" & strthVal & "")
                        Else
                            executereader("Select * from CardValueH where CardNo=" & strthVal & "")
                        End If
                        ' A Str with no CardValue row adds nothing, but qj still counts the card.
                        If MyReader.Read = True Then
                            If fst_s = "" Then
                                ' The first colour goes in without a separator, and later ones are
                                ' joined after it.
                                fst_s = MyReader("F_C")

                            Else

                                If Mdi.Eng.Checked = True Then
                                    fst_s += ", " + MyReader("F_C")

                                Else
                                    ' Hindi lists use "] " as separator where English uses ", ".
                                    fst_s += "] " + MyReader("F_C")

                                End If

                            End If
                        End If

                    Else


                        ' For 3, 13, 16 and 26 the colours come from the cards at Id-1 and Id+1 in
                        ' Crd2. For 1, 2, 14 and 15 below, they come from Id-13 and Id+13.
                        If strthVal = 3 Or strthVal = 13 Or strthVal = 16 Or strthVal = 26 Then

                            ' This finds the card's position in the layout. Id is that position,
                            ' and its neighbours are the rows at Id-1 and Id+1.
                            executereader("Select * from Crd2 where Card=" & strthVal & "")
                            If MyReader.Read = True Then

                                ' The Id is read from the current row while this query string is
                                ' built, before the call that replaces MyReader with the
                                ' neighbour's row.
                                executereader("Select * from Crd2 where Id=" & MyReader("Id") - 1 & "")

                                ' Id-1 is looked up in all of Crd2, not just the nine selected
                                ' positions, so a neighbour such as Id 14 next to Id 15 counts
                                ' too. When no row has that Id, nothing is added and combinations
                                ' keeps its value.
                                If MyReader.Read = True Then

                                    ' A neighbour counts in this pass only when its Card is below
                                    ' 27, the same range as the favourable cards.
                                    If MyReader("Card") < 27 Then

                                        If Mdi.Eng.Checked = True Then
                                            executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                                        Else
                                            executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                                        End If

                                        If MyReader.Read = True Then

                                            ' A neighbour whose vlu is "10" to "13" adds no colour
                                            ' and leaves combinations unchanged. A neighbour with Card 27 or
                                            ' above resets combinations to 0 at the Else below.
                                            If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then
                                                ' scnd_s is not cleared when combinations is reset,
                                                ' so colours added before a reset stay in the list.
                                                If scnd_s = "" Then
                                                    scnd_s = MyReader("F_C")

                                                Else
                                                    If Mdi.Eng.Checked = True Then
                                                        scnd_s += ", " + MyReader("F_C")
                                                    Else
                                                        scnd_s += "] " + MyReader("F_C")
                                                    End If

                                                End If
                                                ' combinations keeps counting across all examined
                                                ' cards until a reset. Example: two qualifying
                                                ' neighbours give 2, and a later neighbour with Card
                                                ' 30 brings it back to 0. No combination message
                                                ' then appears, even though scnd_s holds two
                                                ' colours.
                                                combinations += 1
                                            End If
                                        End If
                                    Else
                                        ' Only a neighbour that has a row but a Card of 27 or
                                        ' above resets the count. A neighbour with no row, no
                                        ' CardValue row or a vlu of 10 to 13 leaves the count
                                        ' alone.
                                        combinations = 0
                                    End If

                                End If

                            End If

                            ' Crd2 is queried again for the card's own row because the Id-1 lookup
                            ' has replaced MyReader.
                            executereader("Select * from Crd2 where Card=" & strthVal & "")
                            If MyReader.Read = True Then

                                ' The right-hand neighbour is checked by the same rules as the
                                ' left one, so both can add to scnd_s and combinations for one
                                ' card.
                                executereader("Select * from Crd2 where Id=" & MyReader("Id") + 1 & "")

                                If MyReader.Read = True Then

                                    If MyReader("Card") < 27 Then

                                        If Mdi.Eng.Checked = True Then
                                            executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                                        Else
                                            executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                                        End If

                                        If MyReader.Read = True Then

                                            If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then
                                                If scnd_s = "" Then
                                                    scnd_s = MyReader("F_C")
                                                Else
                                                    If Mdi.Eng.Checked = True Then
                                                        scnd_s += ", " + MyReader("F_C")
                                                    Else
                                                        scnd_s += "] " + MyReader("F_C")
                                                    End If
                                                End If
                                                combinations += 1
                                            End If
                                        End If
                                    Else
                                        combinations = 0
                                    End If

                                End If

                            End If


                        ElseIf strthVal = 1 Or strthVal = 2 Or strthVal = 14 Or strthVal = 15 Then


                            ' These four values use the cards 13 positions away instead of the
                            ' adjacent ones.
                            executereader("Select * from Crd2 where Card=" & strthVal & "")
                            If MyReader.Read = True Then

                                ' Example: a card at Id 28 reads its neighbours at Id 15 and Id
                                ' 41, both among the nine selected positions.
                                executereader("Select * from Crd2 where Id=" & MyReader("Id") - 13 & "")

                                If MyReader.Read = True Then

                                    ' The same Card-below-27 rule applies as for the adjacent
                                    ' lookups, and a Card of 27 or above resets combinations.
                                    If MyReader("Card") < 27 Then

                                        If Mdi.Eng.Checked = True Then
                                            executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                                        Else
                                            executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                                        End If

                                        If MyReader.Read = True Then

                                            If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then

                                                If scnd_s = "" Then
                                                    scnd_s = MyReader("F_C")
                                                Else
                                                    If Mdi.Eng.Checked = True Then
                                                        scnd_s += ", " + MyReader("F_C")
                                                    Else
                                                        scnd_s += "] " + MyReader("F_C")
                                                    End If
                                                End If
                                                combinations += 1
                                            End If
                                        End If
                                    Else
                                        combinations = 0
                                    End If

                                End If

                            End If

                            ' The card's own row is read again because the Id-13 lookup has
                            ' replaced MyReader.
                            executereader("Select * from Crd2 where Card=" & strthVal & "")
                            If MyReader.Read = True Then

                                executereader("Select * from Crd2 where Id=" & MyReader("Id") + 13 & "")

                                If MyReader.Read = True Then

                                    If MyReader("Card") < 27 Then

                                        If Mdi.Eng.Checked = True Then
                                            executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                                        Else
                                            executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                                        End If

                                        If MyReader.Read = True Then

                                            If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then
                                                If scnd_s = "" Then
                                                    scnd_s = MyReader("F_C")
                                                Else
                                                    If Mdi.Eng.Checked = True Then
                                                        scnd_s += ", " + MyReader("F_C")
                                                    Else
                                                        scnd_s += "] " + MyReader("F_C")

                                                    End If
                                                End If
                                                combinations += 1
                                            End If
                                        End If
                                    Else
                                        combinations = 0
                                    End If

                                End If

                            End If

                        End If

                    End If


                    ' qj counts every examined card, including values that match none of the sets
                    ' above, such as 12.
                    qj += 1

                Else

                End If

            Next

            ' Each later message overwrites the earlier one. When both lists qualify, the combined
            ' sentence is the one left.
            If fst_s <> "" Then

                If Mdi.Eng.Checked = True Then
                    ' Example: fst_s "A, B" gives "A, B Is Favorable " with a trailing space,
                    ' which the unfavourable sentence later follows directly.
                    RichTextBox1.Text = fst_s & " Is Favorable "
                Else

                    RichTextBox1.Text = fst_s & " ’kqÒ gS "
                End If
            End If
            ' The combination is shown only when at least two qualifying neighbours were counted
            ' since combinations was last reset.
            If scnd_s <> "" And combinations > 1 Then


                ' This sentence replaces the fst_s sentence only when combinations is at least 2.
                ' When combinations ends at 0 or 1, the colours in scnd_s are not shown.
                If Mdi.Eng.Checked = True Then

                    RichTextBox1.Text = "Combination Of " & scnd_s & " Is Favorable "
                Else
                    RichTextBox1.Text = scnd_s & " dk la;¨x ’kqÒ gSA "
                End If

            End If

            ' Example: fst_s "A" and scnd_s "B, C" with combinations 2 give "A And Combination Of
            ' B, C Is Favorable ".
            If scnd_s <> "" And fst_s <> "" And combinations > 1 Then


                If Mdi.Eng.Checked = True Then
                    RichTextBox1.Text = fst_s & " And Combination Of " & scnd_s & " Is Favorable "
                Else

                    RichTextBox1.Text = fst_s & "] vkSj ¼ " & scnd_s & " ½ dk la;¨x ’kqÒ gSA "
                End If

            End If

            ' When there is no direct colour and no qualifying combination, the all-colours
            ' message is shown. yQZ = 5 then skips the whole unfavourable pass.
            If scnd_s = "" Or combinations < 2 Then

                ' When fst_s has colours but the combination fails, the fst_s message stays and
                ' yQZ remains 0, so the unfavourable pass still runs.
                If fst_s = "" Then
                    If Mdi.Eng.Checked = True Then
                        RichTextBox1.Text = "No Suggestion For Any Favorable Color, All Color Will Suit You."
                    Else

                        RichTextBox1.Text = "dksbZ lwpuk ugh] vkids fy, lkjs jax ’kqÒ gSA"
                    End If
                    yQZ = 5
                End If
            End If
            Dim ntst As String
            ' Keeps the favourable text so the unfavourable sentence can be appended to it.
            ntst = RichTextBox1.Text
            ' The lists and counters are reset so the unfavourable pass builds its own lists. Only
            ' ntst keeps the favourable result.
            fst_s = ""
            scnd_s = ""
            strnth = 1
            ' Starting at 53 lets the first max(Str) below it pick the highest value present.
            strthVal = 53
            qj = 1

            combinations = 0
            ' d_m is only the loop counter of the unfavourable pass.
            Dim d_m As Integer = 0

            ' Deletes each card whose Str is exactly 26 above one of the low cards. With 5 and 31
            ' both present, 31 is removed before the unfavourable pass. IDs 1 to n are the low
            ' cards only because IDs follow ascending Str.
            For mnth = 1 To execute_scalar("Select count(*) from FvDyWk where  Str<27")
                ' Each low card is fetched by its ID to read its Str.
                executereader("Select * from FvDyWk where ID=" & mnth & "")
                If MyReader.Read = True Then
                    ' The delete runs even when yQZ is 5. It only affects this click's FvDyWk,
                    ' which the next click rebuilds.
                    executenonquery("Delete * from FvDyWk where Str=" & MyReader("Str") + 26 & "")


                End If
            Next
            If yQZ <> 5 Then

                ' Mirrors the first pass. It walks downward from the highest remaining Str and
                ' handles at most three cards.
                For d_m = 0 To execute_scalar("Select Count(*)from FvDyWk where Str>26")

                    If qj < 4 Then

                        ' The walk can pass below 27 when fewer than three high cards remain.
                        ' Those low values, and 38, match no set below, so they only advance qj.
                        strthVal = execute_scalar("Select max(Str) from FvDyWk where Str<" & strthVal & "")
                        ' These sets are the first-pass sets shifted by 26. So 4-11 becomes 30-37,
                        ' 17-25 becomes 43-51, 3/13/16/26 becomes 29/39/42/52, and 1/2/14/15
                        ' becomes 27/28/40/41.
                        If strthVal > 29 And strthVal < 38 Or strthVal > 42 And strthVal < 52 Then

                            If Mdi.Eng.Checked = True Then
                                executereader("Select * from CardValue where CardNo=" & strthVal & "")
                            Else
                                executereader("Select * from CardValueH where CardNo=" & strthVal & "")

                            End If
                            If MyReader.Read = True Then
                                If fst_s = "" Then
                                    fst_s = MyReader("F_C")

                                Else
                                    If Mdi.Eng.Checked = True Then
                                        fst_s += ", " + MyReader("F_C")
                                    Else
                                        fst_s += "] " + MyReader("F_C")

                                    End If

                                End If
                            End If

                        Else


                            ' Neighbours are read from all of Crd2 at Id-1 and Id+1, as in the
                            ' favourable pass, but with the opposite Card test.
                            If strthVal = 29 Or strthVal = 39 Or strthVal = 42 Or strthVal = 52 Then

                                executereader("Select * from Crd2 where Card=" & strthVal & "")
                                If MyReader.Read = True Then

                                    executereader("Select * from Crd2 where Id=" & MyReader("Id") - 1 & "")

                                    If MyReader.Read = True Then

                                        ' In this pass a neighbour counts only when its Card is
                                        ' 27 or above. Card 26 or lower resets combinations to 0.
                                        If MyReader("Card") >= 27 Then

                                            If Mdi.Eng.Checked = True Then
                                                executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                                            Else
                                                executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                                            End If
                                            If MyReader.Read = True Then

                                                If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then
                                                    If scnd_s = "" Then
                                                        scnd_s = MyReader("F_C")

                                                    Else
                                                        If Mdi.Eng.Checked = True Then
                                                            scnd_s += ", " + MyReader("F_C")

                                                        Else
                                                            scnd_s += "] " + MyReader("F_C")

                                                        End If


                                                    End If
                                                    combinations += 1
                                                End If
                                            End If
                                        Else
                                            ' As in the first pass, a combination is reported only
                                            ' if at least two qualifying neighbours were counted
                                            ' after the last reset.
                                            combinations = 0
                                        End If

                                    End If

                                End If

                                executereader("Select * from Crd2 where Card=" & strthVal & "")
                                ' The card's own row is fetched again because the Id-1 lookup
                                ' replaced MyReader.
                                If MyReader.Read = True Then

                                    executereader("Select * from Crd2 where Id=" & MyReader("Id") + 1 & "")

                                    If MyReader.Read = True Then

                                        If MyReader("Card") >= 27 Then

                                            If Mdi.Eng.Checked = True Then
                                                executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                                            Else
                                                executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                                            End If
                                            If MyReader.Read = True Then

                                                If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then
                                                    If scnd_s = "" Then
                                                        scnd_s = MyReader("F_C")

                                                    Else
                                                        If Mdi.Eng.Checked = True Then
                                                            scnd_s += ", " + MyReader("F_C")

                                                        Else
                                                            scnd_s += "] " + MyReader("F_C")

                                                        End If


                                                    End If
                                                    combinations += 1
                                                End If
                                            End If
                                        Else
                                            combinations = 0
                                        End If

                                    End If

                                End If

                            ElseIf strthVal = 27 Or strthVal = 28 Or strthVal = 40 Or strthVal = 41 Then


                                ' Example: a card at Id 29 reads Id 16 and Id 42.
                                executereader("Select * from Crd2 where Card=" & strthVal & "")
                                If MyReader.Read = True Then

                                    executereader("Select * from Crd2 where Id=" & MyReader("Id") - 13 & "")

                                    If MyReader.Read = True Then

                                        If MyReader("Card") >= 27 Then

                                            If Mdi.Eng.Checked = True Then
                                                executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")

                                            Else
                                                executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")

                                            End If
                                            If MyReader.Read = True Then

                                                If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then
                                                    If scnd_s = "" Then
                                                        scnd_s = MyReader("F_C")

                                                    Else
                                                        If Mdi.Eng.Checked = True Then
                                                            scnd_s += ", " + MyReader("F_C")

                                                        Else
                                                            scnd_s += "] " + MyReader("F_C")

                                                        End If
                                                    End If
                                                    combinations += 1
                                                End If
                                            End If
                                        Else
                                            combinations = 0
                                        End If

                                    End If

                                End If

                                executereader("Select * from Crd2 where Card=" & strthVal & "")
                                If MyReader.Read = True Then

                                    executereader("Select * from Crd2 where Id=" & MyReader("Id") + 13 & "")

                                    If MyReader.Read = True Then

                                        If MyReader("Card") >= 27 Then

                                            If Mdi.Eng.Checked = True Then
                                                executereader("Select * from CardValue where CardNo=" & MyReader("Card") & "")
                                            Else
                                                executereader("Select * from CardValueH where CardNo=" & MyReader("Card") & "")
                                            End If
                                            If MyReader.Read = True Then

                                                If MyReader("vlu") <> "11" And MyReader("vlu") <> "13" And MyReader("vlu") <> "12" And MyReader("vlu") <> "10" Then
                                                    If scnd_s = "" Then
                                                        scnd_s = MyReader("F_C")
                                                    Else
                                                        If Mdi.Eng.Checked = True Then
                                                            scnd_s += ", " + MyReader("F_C")
                                                        Else
                                                            scnd_s += "] " + MyReader("F_C")

                                                        End If
                                                    End If
                                                    combinations += 1
                                                End If
                                            End If
                                        Else
                                            combinations = 0
                                        End If

                                    End If

                                End If

                            End If

                        End If



                        ' As in the first pass, a value matching no set still uses one of the
                        ' three turns.
                        qj += 1

                    Else

                    End If

                Next
                ' Same overwrite order as the favourable messages, each prefixed with ntst.
                If fst_s <> "" Then

                    If Mdi.Eng.Checked = True Then
                        ' ntst ends with the favourable sentence's trailing space, so the result
                        ' reads "... Is Favorable And X Is Un-Favorable For You."
                        RichTextBox1.Text = ntst & "And " & fst_s & " Is Un-Favorable For You."
                    Else

                        RichTextBox1.Text = ntst & "vkSj " & fst_s & " v’kqÒ gSA "
                    End If
                End If
                If scnd_s <> "" And combinations > 1 Then
                    If Mdi.Eng.Checked = True Then
                        RichTextBox1.Text = ntst & "And Combination Of " & scnd_s & " Is Un-Favorable For You."

                    Else
                        RichTextBox1.Text = ntst & " vkSj " & scnd_s & " dk la;¨x v’kqÒ gSA"
                    End If

                End If
                If scnd_s <> "" And fst_s <> "" And combinations > 1 Then
                    If Mdi.Eng.Checked = True Then
                        RichTextBox1.Text = ntst & "And " & fst_s & " And Combination Of " & scnd_s & " Is Un-Favorable For You."

                    Else

                        RichTextBox1.Text = ntst & "vkSj " & fst_s & "] ¼ " & scnd_s & " ½ dk la;¨x v’kqÒ gSA"

                    End If
                End If


                If scnd_s = "" Or combinations < 2 Then

                    If fst_s = "" Then

                    End If
                End If
            Else

            End If
            ' At this point RichTextBox1 holds the favourable text alone when the unfavourable
            ' pass was skipped or found nothing to report.
            Dim rowCount As Integer
            ' count(Id) is 0 when Prnt has no rows with an Id, and then the insert below uses Id
            ' 1.
            rowCount = execute_scalar("Select count(Id) from Prnt")
            ' The first stored answer gets Id 1.
            If rowCount < 1 Then

                ' Single quotes are doubled so each text stays inside its SQL string literal.
                executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Replace(Qsn.Text, "'", "''") & "','" & Replace(Mdi.Label10.Text, "'", "''") & "','" & Replace(RichTextBox1.Text, "'", "''") & "','" & Replace(Mdi.Nme.Text, "'", "''") & "','" & Replace(Mdi.Mbl.Text, "'", "''") & "','" & 1 & "')")
            Else
                Dim maxId As Integer
                ' max(Id) is taken before the delete. A question asked again is removed and
                ' re-added at the end, one above the previous maximum Id.
                maxId = execute_scalar("Select max(Id) from Prnt")

                executenonquery("Delete * from Prnt where Qsn='" & Replace(Qsn.Text, "'", "''") & "'")
                ' Example: with Ids 1 to 3 stored and this question already at Id 2, maxId is 3,
                ' the old row is deleted and the new one gets Id 4, leaving 1, 3 and 4.
                executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('" & Replace(Qsn.Text, "'", "''") & "','" & Replace(Mdi.Label10.Text, "'", "''") & "','" & Replace(RichTextBox1.Text, "'", "''") & "','" & Replace(Mdi.Nme.Text, "'", "''") & "','" & Replace(Mdi.Mbl.Text, "'", "''") & "','" & maxId + 1 & "')")

            End If

            ' This is reached only after the answer is stored. An exception earlier leaves the
            ' counter unchanged.
            qsnCountr += 1


            ' card(13) runs only while Panel2 is hidden. Showing the panel here keeps later clicks
            ' from calling it again.
            If Panel2.Visible = False Then
                card(13)
                Panel2.Visible = True
            Else

            End If


        Catch ex As Exception
            ' Any exception ends the click with a message box. Table changes already made to Crd2,
            ' FvDyWk or Prnt are not undone here.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
