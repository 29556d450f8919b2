' Handles the main window's menu commands for choosing a relationship, opening the colour and
' success-or-failure child windows, printing, starting a new session and switching language. Most
' handlers branch on Eng.Checked to pick an English table or its H-suffixed counterpart
' (Ques/QuesH, Rltnshp/RltnshpH, CardValue/CardValueH). Hidden labels carry state between
' handlers: Label1 records the active section, Label2 must hold text before a child window opens,
' and Label9 and Label7 decide which menus show. executereader leaves its result in the shared
' MyReader, so each lookup replaces the previous reader, and a value must be read before the next
' query runs.
Partial Public Class Mdi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any entry other than the fixed "specific or undisclosed person" entry is copied straight
    ''' into Rltn. That entry instead either opens OtrQsn or, when ok is "1", shows the SaveYsNo row
    ''' for FQ and its card. If either lookup finds no row, nothing is shown and the drop-down stays
    ''' open.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        Try
            If Eng.Checked = True Then
                If ToolStripComboBox1.Text <> "A Specific Or Undisclosed Person" Then
                    Rltn.ComboBox1.Text = ToolStripComboBox1.Text
                    RelationWithToolStripMenuItem.HideDropDown()
                ElseIf ok <> "1" Then
                    OtrQsn.Close()
                    OtrQsn.ShowDialog()
                    OtrQsn.RichTextBox1.Focus()
                    RelationWithToolStripMenuItem.HideDropDown()
                Else
                    ' Single quotes in FQ are doubled for the SQL literal, so a value O'Brien
                    ' becomes O''Brien.
                    executereader("Select * from SaveYsNo where Q='" & Replace(FQ, "'", "''") & "'")
                    If MyReader.Read Then
                        ' Qsn and RichTextBox1 are filled before the next query because
                        ' executereader replaces MyReader.
                        Rltn.Qsn.Text = MyReader!Q
                        Rltn.RichTextBox1.Text = MyReader!ans
                        ' MyReader!Card is read from the SaveYsNo row while the string is being
                        ' built, before executereader swaps the reader for the CardValue result.
                        executereader("select * from CardValue where CardVlu ='" & MyReader!Card & "'")
                        If MyReader.Read Then
                            Rltn.card(MyReader!CardNo)
                            RelationWithToolStripMenuItem.HideDropDown()
                        Else
                        End If
                    Else
                    End If
                End If
            Else
                ' Same flow as the English branch, but the fixed entry is matched by its
                ' non-English text and the card number comes from CardValueH.
                If ToolStripComboBox1.Text <> "d¨bZ foÓsÔ ;k xqIr O;fDr" Then
                    Rltn.ComboBox1.Text = ToolStripComboBox1.Text
                    RelationWithToolStripMenuItem.HideDropDown()
                ElseIf ok <> "1" Then
                    OtrQsn.Close()
                    OtrQsn.ShowDialog()
                    OtrQsn.RichTextBox1.Focus()
                    RelationWithToolStripMenuItem.HideDropDown()
                Else
                    executereader("Select * from SaveYsNo where Q='" & Replace(FQ, "'", "''") & "'")
                    If MyReader.Read Then
                        Rltn.Qsn.Text = MyReader!Q
                        Rltn.RichTextBox1.Text = MyReader!ans
                        executereader("select * from CardValueH where CardVlu ='" & MyReader!Card & "'")
                        If MyReader.Read Then
                            Rltn.card(MyReader!CardNo)
                            RelationWithToolStripMenuItem.HideDropDown()
                        Else
                        End If
                    Else
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If FClr is already open it is raised. Otherwise it opens as an MDI child only when Label2
    ''' has text, and UserInformation is shown instead when it does not. Label1 is set to "11" on
    ''' every path.
    ''' </summary>
    Sub FavorableColorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavorableColorsToolStripMenuItem.Click
        Try
            If FClr.Visible = True Then
                FClr.BringToFront()
                Label1.Text = "11"
                ' With Label9 "1", the window's Button1_Click runs again, Label4 and Label5 are
                ' hidden, and Panel1 is disabled. Disabling Panel1 also disables every control
                ' inside it.
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                    FClr.Button1_Click(sender, e)
                    FClr.Label4.Visible = False
                    FClr.Label5.Visible = False
                    FClr.Panel1.Enabled = False
                Else
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "11"
                If Label2.Text <> "" Then
                    FClr.Show()
                    FClr.BringToFront()
                    FClr.MdiParent = Me
                    If Label9.Text = "1" Then
                        FClr.Button1_Click(sender, e)
                    Else
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
                ' These three menus are hidden on both inner paths, including when UserInformation
                ' is shown; QsnMenuTool keeps its current visibility here.
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The ScsFlr question list is cleared and reloaded from Ques or QuesH by ID on every click,
    ''' before the visibility check. This keeps it in the current language even when the window is
    ''' already open.
    ''' </summary>
    Sub SuccessOrFailureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuccessOrFailureToolStripMenuItem.Click
        Try
            ScsFlr.ComboBox1.Items.Clear()
            If Eng.Checked = True Then
                entry_combo("Select Q1 from Ques order by ID ", ScsFlr.ComboBox1)
            Else
                entry_combo("Select Q1 from QuesH order by ID ", ScsFlr.ComboBox1)
            End If
            If ScsFlr.Visible = True Then
                ScsFlr.BringToFront()
                Label1.Text = "12"
                ' With Label9 "1" the open window is locked in the same way as FClr. Here,
                ' however, QsnMenuTool is shown and its drop-down opened.
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = True
                    ScsFlr.Label4.Visible = False
                    ScsFlr.Label5.Visible = False
                    ScsFlr.Panel1.Enabled = False
                    QsnMenuTool.ShowDropDown()
                Else
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "12"
                If Label2.Text <> "" Then
                    ScsFlr.Show()
                    ScsFlr.BringToFront()
                    ScsFlr.MdiParent = Me
                    If Label9.Text = "1" Then
                        ScsFlr.Button1_Click(sender, e)
                    Else
                    End If
                    ' For a newly opened window, Label7 "Yes" decides whether QsnMenuTool is
                    ' offered; the other three menus are hidden either way.
                    If Label7.Text = "Yes" Then
                        QuestionsToolStripMenuItem2.Visible = False
                        QuestionsToolStripMenuItem.Visible = False
                        RelationWithToolStripMenuItem.Visible = False
                        QsnMenuTool.Visible = True
                    Else
                        QuestionsToolStripMenuItem2.Visible = False
                        QuestionsToolStripMenuItem.Visible = False
                        RelationWithToolStripMenuItem.Visible = False
                        QsnMenuTool.Visible = False
                    End If
                Else
                    ' Without Label2 text the menus are left as they were and UserInformation
                    ' opens instead.
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub QOtr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QOtr.Click
        Try
            ScsOtrQ.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the English or H print form modally only when Prnt holds at least one row; otherwise
    ''' an information box reports there is nothing to print.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            If execute_scalar("Select count(*) from Prnt") > 0 Then
                If Eng.Checked = True Then
                    ' With ClearBeforeFill set to True, the table adapter empties its DataTable
                    ' before each Fill, so reopening the form does not append the rows a second
                    ' time.
                    Prnt.PrntTableAdapter.ClearBeforeFill = True
                    ' Closing first keeps ShowDialog from being called on a form that is already
                    ' visible. BringToFront below runs only after the dialog has been dismissed.
                    Prnt.Close()
                    Prnt.ShowDialog()
                    Prnt.BringToFront()
                Else
                    PrntH.PrntTableAdapter.ClearBeforeFill = True
                    PrntH.Close()
                    PrntH.ShowDialog()
                    PrntH.BringToFront()
                End If
            Else
                MsgBox("There Is No Record To Print !", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a fresh session. Pending Prnt rows are first discarded or saved. Then every MDI child
    ''' is closed, the working tables and status flags are reset, the state labels are emptied and
    ''' OpenUserInformation is shown.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            Dim ans As String
            Dim F As Form
            Try
                ' Label8 "10" discards Prnt without asking.
                If Label8.Text = "10" Then
                    executenonquery("Delete * from Prnt")
                Else
                    If execute_scalar("Select count(*) from Prnt") > 0 Then
                        ' MsgBox returns 6 for Yes, 7 for No and 2 for Cancel. No discards Prnt,
                        ' Cancel exits with nothing reset, and Yes falls to the final Else and
                        ' saves.
                        ans = MsgBox("Do You Want To Save This Record Or Not?", MsgBoxStyle.YesNoCancel)
                        If ans = 7 Then
                            executenonquery("Delete * from Prnt")
                        Else
                            If ans = 2 Then
                                Exit Sub
                            Else
                                ' Saving replaces this customer's Cus_Record rows, keyed by the
                                ' mobile number in Label2, with a copy of Prnt. Label2 is only
                                ' emptied further down, so this must run first.
                                executenonquery("Delete * from Cus_Record where Mbl='" & Replace(Label2.Text, "'", "''") & "'")
                                executenonquery("Insert into Cus_Record Select * from Prnt")
                                MsgBox("Record Saved.")
                                executenonquery("Delete * from Prnt")
                                ' BNme row 1, column V, is read into bn, which is used only if a
                                ' new UsrInfo row is added.
                                executereader("Select * from BNme where Id=1")
                                If MyReader.Read Then
                                    bn = MyReader!V
                                End If
                                ' UsrInfo is keyed by Mbl.Text. An existing row gets its Name, DOB
                                ' and DOE (today's short date) updated. A new row also stores Nme
                                ' as bn, " - " and the name.
                                executereader("Select * from UsrInfo where MblNo='" & Replace(Mbl.Text, "'", "''") & "'")
                                If MyReader.Read Then
                                    executenonquery("Update UsrInfo set Name='" & Replace(Nme.Text, "'", "''") & "',DOB='" & Replace(Label11.Text, "'", "''") & "',DOE='" & Date.Now.ToShortDateString & "'where MblNo='" & MyReader!MblNo & "'")
                                Else
                                    executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" & Replace(Nme.Text, "'", "''") & "','" & bn & " - " & Replace(Nme.Text, "'", "''") & "','" & Replace(Mbl.Text, "'", "''") & "','" & Replace(Label11.Text, "'", "''") & "','" & Date.Now.ToShortDateString & "')")
                                    ' Because + binds tighter than &, bn + 1 is computed before
                                    ' concatenation. For example, with V at 41 and name X, the new
                                    ' row's Nme is "41 - X" and V is written back as 42. The
                                    ' counter advances only when a row is inserted.
                                    executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                                End If
                            End If
                        End If
                    End If
                End If
                ' Everything from here runs after No or Yes, when Label8 is "10", or when Prnt was
                ' empty, but not after Cancel.
                For Each F In Me.MdiChildren
                    F.Close()
                Next
                qsnCountr = 0
                CardShuffle.Qsn.Visible = False
                CardShuffle.Button3.Enabled = False
                CardShuffle.Label3.Visible = False
                CardShuffle.ComboBox1.Visible = False
                CardShuffle.RichTextBox1.Visible = False
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
                QsnMenuTool.Visible = False
                ' Stts and Stts1 are cleared on both language variants of Ques, Stts on both
                ' Rltnshp tables, and SaveQA and SaveYsNo are emptied. The next session therefore
                ' starts with nothing marked or saved in either language.
                executenonquery("Update Ques set Stts=NO where ID>0")
                executenonquery("Update QuesH set Stts=NO where ID>0")
                executenonquery("Delete * from SaveQA")
                executenonquery("Update Ques set Stts1=NO where ID>0")
                executenonquery("Update QuesH set Stts1=NO where ID>0")
                executenonquery("Delete * from SaveYsNo")
                executenonquery("Update Rltnshp set Stts=NO where ID>0")
                executenonquery("Update RltnshpH set Stts=NO where ID>0")
                ' Emptying Label2 makes the colour and success-or-failure handlers open
                ' UserInformation until Label2 holds text again.
                Label1.Text = ""
                Label2.Text = ""
                Label3.Text = ""
                Label4.Text = ""
                Label5.Text = ""
                Label6.Text = ""
                ok = 0 : FQ = 0
                Me.Text = "MIBENIA-3 Card Master ( Future Through 52 Playing Cards )"
                OpenUserInformation.Show()
                OpenUserInformation.BringToFront()
                OpenUserInformation.MdiParent = Me
                ' The relationship list is rebuilt from Rltnshp or RltnshpH to match the current
                ' language.
                ToolStripComboBox1.Items.Clear()
                If Eng.Checked = True Then
                    entry_toolcombo("Select RltnWth from Rltnshp order by RltnWth ", ToolStripComboBox1)
                Else
                    entry_toolcombo("Select RltnWth from RltnshpH order by RltnWth ", ToolStripComboBox1)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checking Eng raises Eng_CheckedChanged only if its state actually changes. English is stored
    ''' as the language in Lng row 1.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        Try
            Eng.Checked = True
            EnglishToolStripMenuItem.Checked = True
            HindiToolStripMenuItem.Checked = False
            executenonquery("Update Lng set Lang='English' where id=1")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks Hin, sets the menu ticks by hand, and stores Hindi as the language in Lng row 1.
    ''' </summary>
    Private Sub HindiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HindiToolStripMenuItem.Click
        Try
            Hin.Checked = True
            HindiToolStripMenuItem.Checked = True
            EnglishToolStripMenuItem.Checked = False
            executenonquery("Update Lng set Lang='Hindi' where id=1")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever Eng changes, whether to checked or unchecked. The fonts of the relationship
    ''' combo and q1 to q12 are always reset to Tahoma 8.25. Question texts and CardShuffle's list
    ''' and fonts are loaded only when Eng becomes checked.
    ''' </summary>
    Private Sub Eng_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eng.CheckedChanged
        Try
            ToolStripComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q1.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q2.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q3.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q4.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q5.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q6.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q7.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q8.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q9.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q10.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q11.Font = New System.Drawing.Font("Tahoma", 8.25!)
            q12.Font = New System.Drawing.Font("Tahoma", 8.25!)
            If Eng.Checked = True Then
                ' Each ID from 1 to 12 is queried separately into the matching qN item; an ID with
                ' no row leaves that item's text as it was.
                executereader("Select * from Ques where ID=1")
                If MyReader.Read Then
                    q1.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=2")
                If MyReader.Read Then
                    q2.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=3")
                If MyReader.Read Then
                    q3.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=4")
                If MyReader.Read Then
                    q4.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=5")
                If MyReader.Read Then
                    q5.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=6")
                If MyReader.Read Then
                    q6.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=7")
                If MyReader.Read Then
                    q7.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=8")
                If MyReader.Read Then
                    q8.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=9")
                If MyReader.Read Then
                    q9.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=10")
                If MyReader.Read Then
                    q10.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=11")
                If MyReader.Read Then
                    q11.Text = MyReader!Q
                End If
                executereader("Select * from Ques where ID=12")
                If MyReader.Read Then
                    q12.Text = MyReader!Q
                End If
                CardShuffle.ComboBox1.Items.Clear()
                ' ID<13 limits CardShuffle's list to the same twelve questions, in ID order.
                entry_combo("Select Q from Ques where ID<13 order by ID", CardShuffle.ComboBox1)
                CardShuffle.Qsn.Font = New System.Drawing.Font("Nina", 9.75!, System.Drawing.FontStyle.Bold)
                CardShuffle.RichTextBox1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            End If
            ' The relationship list is reloaded from the English Rltnshp table whether Eng was
            ' checked or unchecked.
            ToolStripComboBox1.Items.Clear()
            entry_toolcombo("Select RltnWth from Rltnshp order by RltnWth ", ToolStripComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
