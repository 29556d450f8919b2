' Drives the main MDI window: menu clicks open or refocus the CardShuffle and TimingOfEvents child
' forms, reload question lists, and switch which question menus are visible. Several hidden labels
' act as shared state: Label2 must hold a value before any child form opens, Label9 equal to "1"
' and Label4 equal to "Yes" choose which menus and controls appear, and Label1 records "1" or "2"
' for the last screen chosen. The exit handler decides what happens to the rows in the Prnt table,
' optionally copying them into Cus_Record and saving the user to UsrInfo, before the form closes.
' The twelve q handlers copy a menu item's text into CardShuffle's combo box.
Partial Public Class Mdi
    Inherits System.Windows.Forms.Form

#Region "Subs"
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' Closing while enumerating MdiChildren is what the loop relies on; each child gets
            ' its own Close call and may run its own closing logic.
            ChildForm.Close()
        Next
    End Sub
    Sub CarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarToolStripMenuItem.Click
        Try
            ' The list is cleared first so the reload below replaces, rather than appends to, the
            ' questions from an earlier click or the other language.
            CardShuffle.ComboBox1.Items.Clear()
            ' Eng checked reads from Ques; otherwise the same query runs against QuesH, and both
            ' take only rows with ID below 13, in ID order.
            If Eng.Checked = True Then
                entry_combo("Select Q from Ques where ID<13 order by ID", CardShuffle.ComboBox1)
            Else
                entry_combo("Select Q from QuesH where ID<13 order by ID", CardShuffle.ComboBox1)
            End If
            ' An already visible form is only refocused, never shown again; the else branch
            ' handles first opening.
            If CardShuffle.Visible = True Then
                CardShuffle.BringToFront()
                Label1.Text = "1"
                ' With Label9 at "1", the Questions menu is shown and dropped open, CardShuffle's
                ' Label4 and Label5 are hidden, and its Panel1 is disabled.
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem.Visible = True
                    QuestionsToolStripMenuItem2.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                    CardShuffle.Label4.Visible = False
                    CardShuffle.Label5.Visible = False
                    CardShuffle.Panel1.Enabled = False
                    QuestionsToolStripMenuItem.ShowDropDown()
                Else
                    QuestionsToolStripMenuItem.Visible = False
                    QuestionsToolStripMenuItem2.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "1"
                ' An empty Label2 blocks the child form and opens UserInformation instead.
                If Label2.Text <> "" Then
                    CardShuffle.Show()
                    CardShuffle.BringToFront()
                    ' MdiParent is set after Show and BringToFront, so that ordering must be kept
                    ' together if it is changed.
                    CardShuffle.MdiParent = Me
                    If Label9.Text = "1" Then
                        ' Label9 at "1" runs CardShuffle's own Button1 handler, passing this
                        ' menu's sender and event args through.
                        CardShuffle.Button1_Click(sender, e)
                    Else

                    End If
                    ' Only Label4 equal to "Yes" shows the Questions menu; every other value hides
                    ' all four question menus.
                    If Label4.Text = "Yes" Then
                        QuestionsToolStripMenuItem.Visible = True
                        QuestionsToolStripMenuItem2.Visible = False
                        RelationWithToolStripMenuItem.Visible = False
                        QsnMenuTool.Visible = False

                    Else
                        QuestionsToolStripMenuItem.Visible = False
                        QuestionsToolStripMenuItem2.Visible = False
                        RelationWithToolStripMenuItem.Visible = False
                        QsnMenuTool.Visible = False
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub TimingOfEventsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimingOfEventsToolStripMenuItem.Click
        Try
            If TimingOfEvents.Visible = True Then
                TimingOfEvents.BringToFront()
                Label1.Text = "2"
                ' Here the test is reversed from the card screen: TimingOfEvents' Label4, Label5
                ' and Panel1 are hidden or disabled only when Label9 is not "1".
                If Label9.Text = "1" Then

                Else
                    TimingOfEvents.Label4.Visible = False
                    TimingOfEvents.Label5.Visible = False
                    TimingOfEvents.Panel1.Enabled = False
                End If
            Else
                Label1.Text = "2"
                If Label2.Text <> "" Then
                    TimingOfEvents.Show()
                    TimingOfEvents.BringToFront()
                    TimingOfEvents.MdiParent = Me
                    If Label9.Text = "1" Then
                        ' PPisces_Click is invoked directly so the screen opens with that
                        ' selection already applied.
                        TimingOfEvents.PPisces_Click(sender, e)
                    Else

                    End If
                    ' Unlike the card branch, QsnMenuTool is left as it was here.
                    QuestionsToolStripMenuItem.Visible = False
                    QuestionsToolStripMenuItem2.Visible = False
                    RelationWithToolStripMenuItem.Visible = False

                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim x As String
        Try
            ' Label8 at "10" discards the Prnt rows with no prompt; otherwise a prompt appears
            ' only when Prnt holds at least one row.
            If Label8.Text = "10" Then
                executenonquery("Delete * from Prnt")
            Else
                If execute_scalar("Select count(*) from Prnt") > 0 Then
                    x = MsgBox("Do You Want To Save This Record Or Not?", MsgBoxStyle.YesNoCancel)
                    ' No discards Prnt; Cancel leaves through Exit Sub before Close, so the form
                    ' stays open; Yes falls through to the save steps.
                    If x = vbNo Then
                        executenonquery("Delete * from Prnt")
                    Else
                        If x = vbCancel Then
                            Exit Sub
                        End If
                        ' Existing Cus_Record rows for the mobile number in Label2 are removed
                        ' first so the copy from Prnt replaces them instead of adding duplicates,
                        ' and doubling single quotes keeps a quote in the text from ending the SQL
                        ' literal.
                        executenonquery("Delete * from Cus_Record where Mbl='" + Replace(Label2.Text, "'", "''") + "'")
                        executenonquery("Insert into Cus_Record Select * from Prnt")
                        MsgBox("Record Saved.")
                        executenonquery("Delete * from Prnt")

                        ' The counter V from BNme row 1 is read into bn before the UsrInfo query,
                        ' since both reads go through MyReader.
                        executereader("Select * from BNme where Id=1")
                        If MyReader.Read Then
                            bn = MyReader("V")
                        End If
                        executereader("Select * from UsrInfo where MblNo='" + Replace(Mbl.Text, "'", "''") + "'")
                        If MyReader.Read Then
                            ' A known mobile number updates name, DOB from Label11 and DOE set to
                            ' today's short date string, matched on the MblNo value just read.
                            executenonquery("Update UsrInfo set Name='" + Replace(Nme.Text, "'", "''") + "',DOB='" + Replace(Label11.Text, "'", "''") + "',DOE='" + Date.Now.ToShortDateString + "'where MblNo='" & Replace(CStr(MyReader("MblNo")), "'", "''") & "'")
                        Else
                            ' A new user gets Nme built as the counter, " - ", then the name; with
                            ' V at 7 and name Ravi that gives "7 - Ravi", and the next line stores
                            ' 8 back to BNme.
                            executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" + Replace(Nme.Text, "'", "''") + "','" & bn & " - " & Replace(Nme.Text, "'", "''") & "','" & Replace(Mbl.Text, "'", "''") & "','" + Replace(Label11.Text, "'", "''") + "','" + Date.Now.ToShortDateString + "')")
                            executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                        End If
                    End If
                End If
            End If
            ' Close runs after every branch except Cancel; an exception shows its message and
            ' skips Close, leaving the form open.
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub q1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q1.Click
        Try
            ' Setting Text, not SelectedItem, puts the clicked item's caption in CardShuffle's
            ' combo box even if that text is not among the loaded items.
            CardShuffle.ComboBox1.Text = q1.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q2.Click
        Try
            CardShuffle.ComboBox1.Text = q2.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q3.Click
        Try
            CardShuffle.ComboBox1.Text = q3.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q4.Click
        Try
            CardShuffle.ComboBox1.Text = q4.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q5.Click
        Try
            CardShuffle.ComboBox1.Text = q5.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q6.Click
        Try
            CardShuffle.ComboBox1.Text = q6.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q7.Click
        Try
            CardShuffle.ComboBox1.Text = q7.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q8.Click
        Try
            CardShuffle.ComboBox1.Text = q8.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q9.Click
        Try
            CardShuffle.ComboBox1.Text = q9.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q10.Click
        Try
            CardShuffle.ComboBox1.Text = q10.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q11.Click
        Try
            CardShuffle.ComboBox1.Text = q11.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each q handler differs only in which menu item's text it copies, so another question item
    ''' needs its own matching handler.
    ''' </summary>
    Private Sub q12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q12.Click
        Try
            CardShuffle.ComboBox1.Text = q12.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
