' Extends the MDI main window with menu handlers that open or refresh child forms, and with logic
' that copies working rows from Prnt into Cus_Record and keeps UsrInfo and the BNme counter
' current. Label controls on this form hold shared state: Label2 must be non-empty before a child
' form opens, otherwise UserInformation is shown instead; Label1 receives a number per menu
' choice; and Label9 = "1" makes a handler call the child's Button1_Click. Saving happens from the
' Save menu or when the window closes. Both paths delete the customer's old Cus_Record rows,
' insert the Prnt rows and then empty Prnt. Database work goes through execute_scalar,
' executenonquery, executereader and entry_combo, and MyReader is read after each executereader
' call.
Partial Public Class Mdi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a '...' SQL literal, so O'Neil becomes
    ''' O''Neil. The value is converted to a string first, so reader fields and other non-string
    ''' values can be passed in directly.
    ''' </summary>
    Private Function SqlQuote(value As Object) As String
        Return Replace(Convert.ToString(value), "'", "''")
    End Function

    ''' <summary>
    ''' The Dieties, Remedies, FDays, FWk, FMnth and FNum handlers share this shape and differ only
    ''' in the child form and the Label1 code ("4" here). An already visible child is brought
    ''' forward. A hidden child is opened only when Label2 has a value. Any exception is shown in a
    ''' message box rather than passed on.
    ''' </summary>
    Public Sub YourDietyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YourDietyToolStripMenuItem.Click
        Try
            If Dieties.Visible Then
                Dieties.BringToFront()
                Label1.Text = "4"
                ' With Label9 at "1", the child's Button1_Click runs again and its Label4, Label5
                ' and Panel1 are hidden or disabled. These three changes happen only on this
                ' already-open path, not when the form is first shown below.
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False

                    Dieties.Button1_Click(sender, e)
                    Dieties.Label4.Visible = False
                    Dieties.Label5.Visible = False
                    Dieties.Panel1.Enabled = False
                Else
                    ' Otherwise the child is only raised and the four menu items hidden; its
                    ' contents are not refreshed.
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "4"
                ' A blank Label2 sends the user to UserInformation instead of the requested form,
                ' although Label1 has already been set to "4" by then.
                If Label2.Text <> "" Then
                    Dieties.Show()
                    Dieties.BringToFront()
                    Dieties.MdiParent = Me
                    If Label9.Text = "1" Then
                        Dieties.Button1_Click(sender, e)
                    Else
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
                ' Only three menu items are hidden on this path; QsnMenuTool keeps whatever
                ' visibility it already had.
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes each open MDI child by walking the array returned by MdiChildren. It has no Handles
    ''' clause, so nothing in this class ties it to a menu event.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        For Each f As Form In Me.MdiChildren
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Same pattern as the Dieties handler, for Remedies with Label1 code "5".
    ''' </summary>
    Public Sub RemedyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RemedyToolStripMenuItem.Click
        Try
            If Remedies.Visible Then
                Remedies.BringToFront()
                Label1.Text = "5"
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False

                    Remedies.Button1_Click(sender, e)
                    Remedies.Label4.Visible = False
                    Remedies.Label5.Visible = False
                    Remedies.Panel1.Enabled = False
                Else
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "5"
                If Label2.Text <> "" Then
                    Remedies.Show()
                    Remedies.BringToFront()
                    Remedies.MdiParent = Me
                    If Label9.Text = "1" Then
                        Remedies.Button1_Click(sender, e)
                    Else
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            ' Nothing is saved when Prnt has no rows; the message below reports that and
            ' Cus_Record is left as it was.
            If execute_scalar("Select count(*) from Prnt") > 0 Then
                ' Deleting the customer's existing Cus_Record rows first, matched on the mobile
                ' number in Label2, makes the save a replacement. Saving twice leaves one copy of
                ' the rows, not two.
                executenonquery("Delete * from Cus_Record where Mbl='" & SqlQuote(Label2.Text) & "'")
                ' Copies every Prnt row unchanged, so Prnt and Cus_Record need matching columns in
                ' the same order.
                executenonquery("Insert into Cus_Record Select * from Prnt")
                MsgBox("Record Saved.")
                ' Prnt is cleared only after the copy succeeds, so if the insert throws, the rows
                ' stay in Prnt and the catch shows the error. For example, three Prnt rows replace
                ' the customer's old rows in Cus_Record, and Prnt then holds zero rows.
                executenonquery("Delete * from Prnt")
            Else
                MsgBox("There Is No Record To Save !")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the main window has closed and settles any unsaved rows in Prnt before closing
    ''' Splsh.
    ''' </summary>
    Private Sub Mdi_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Try
            ' When Label8 reads "10", Prnt is emptied without asking and no client record is
            ' touched.
            If Label8.Text = "10" Then
                executenonquery("Delete * from Prnt")
            Else
                If execute_scalar("Select count(*) from Prnt") > 0 Then
                    ' Answering No discards the rows. Yes runs the same replace-then-clear save as
                    ' the Save menu and then records the client in UsrInfo.
                    Dim ans As String = MsgBox("Do You Want To Save This Record Or Not?", MsgBoxStyle.YesNo)       'DISPLAY MESSAGE
                    If ans = vbNo Then
                        executenonquery("Delete * from Prnt")
                    Else
                        executenonquery("Delete * from Cus_Record where Mbl='" & SqlQuote(Label2.Text) & "'")
                        executenonquery("Insert into Cus_Record Select * from Prnt")
                        MsgBox("Record Saved.")
                        executenonquery("Delete * from Prnt")

                        ' bn takes column V from the BNme row with Id 1. If that row is missing,
                        ' bn keeps whatever value it already held.
                        executereader("Select * from BNme where Id=1")
                        If MyReader.Read Then
                            bn = MyReader("V")
                        End If

                        ' The client lookup matches on Mbl.Text, whereas the Cus_Record delete
                        ' above matches on Label2.Text.
                        executereader("Select * from UsrInfo where MblNo='" + SqlQuote(Mbl.Text) + "'")
                        If MyReader.Read Then
                            ' For a mobile number already in UsrInfo, Name, DOB (from Label11) and
                            ' DOE are updated. DOE is today's date in the current culture's short
                            ' date format.
                            executenonquery("Update UsrInfo set Name='" & SqlQuote(Nme.Text) & "',DOB='" & SqlQuote(Label11.Text) & "',DOE='" & Date.Now.ToShortDateString & "'" + "where MblNo='" & SqlQuote(MyReader("MblNo")) & "'")

                            ' The row is fetched again so the second update below can take MblNo
                            ' from a fresh reader.
                            executereader("Select * from UsrInfo where MblNo='" + SqlQuote(Mbl.Text) + "'")
                            If MyReader.Read Then
                                ' An existing client's Nme is rewritten with the current counter
                                ' value, and the counter is then advanced so that value is not reused.
                                executenonquery("Update UsrInfo set Name='" & SqlQuote(Nme.Text) & "',DOB='" & SqlQuote(Label11.Text) & "',Nme='" & bn & " - " & SqlQuote(Nme.Text) & "',DOE='" & Date.Now.ToShortDateString & "'" + "where MblNo='" & SqlQuote(MyReader("MblNo")) & "'")
                                ' In bn + 1 the addition binds tighter than &, so the new counter
                                ' value is computed before it is joined into the SQL text.
                                executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")

                            End If
                        Else
                            ' A mobile number with no UsrInfo row gets a new row carrying Name,
                            ' the numbered Nme, MblNo, DOB from Label11 and today's short date as
                            ' DOE.
                            executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" & SqlQuote(Nme.Text) & "','" & bn & " - " & SqlQuote(Nme.Text) & "','" & SqlQuote(Mbl.Text) & "','" & SqlQuote(Label11.Text) & "','" & Date.Now.ToShortDateString & "')")

                            ' The counter advances whenever a counter value is written to Nme, so
                            ' each new client gets the next number. For example, V = 12 stores Nme
                            ' "12 - <name>" and sets V to 13.
                            executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                        End If

                    End If
                End If
            End If

            ' Splsh is closed on every path that reaches here, whether Prnt was discarded, saved
            ' or already empty. An exception earlier skips this and only shows the message.
            Splsh.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the Dieties handler, for FDays with Label1 code "6".
    ''' </summary>
    Public Sub FavouToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FavouToolStripMenuItem.Click
        Try
            If FDays.Visible Then
                FDays.BringToFront()
                Label1.Text = "6"
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False

                    FDays.Button1_Click(sender, e)
                    FDays.Label4.Visible = False
                    FDays.Label5.Visible = False
                    FDays.Panel1.Enabled = False
                Else
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "6"
                If Label2.Text <> "" Then
                    FDays.Show()
                    FDays.BringToFront()
                    FDays.MdiParent = Me
                    If Label9.Text = "1" Then
                        FDays.Button1_Click(sender, e)
                    Else
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the Dieties handler, for FWk with Label1 code "7".
    ''' </summary>
    Public Sub FavourableWeekToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FavourableWeekToolStripMenuItem.Click
        Try
            If FWk.Visible Then
                FWk.BringToFront()
                Label1.Text = "7"
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False

                    FWk.Button1_Click(sender, e)
                    FWk.Label4.Visible = False
                    FWk.Label5.Visible = False
                    FWk.Panel1.Enabled = False
                Else

                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "7"
                If Label2.Text <> "" Then
                    FWk.Show()
                    FWk.BringToFront()
                    FWk.MdiParent = Me
                    If Label9.Text = "1" Then
                        FWk.Button1_Click(sender, e)
                    Else
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the Dieties handler, for FMnth with Label1 code "8".
    ''' </summary>
    Public Sub FavorableMonthToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FavorableMonthToolStripMenuItem.Click
        Try
            If FMnth.Visible Then
                FMnth.BringToFront()
                Label1.Text = "8"
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False

                    FMnth.Button1_Click(sender, e)
                    FMnth.Label4.Visible = False
                    FMnth.Label5.Visible = False
                    FMnth.Panel1.Enabled = False
                Else
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "8"
                If Label2.Text <> "" Then
                    FMnth.Show()
                    FMnth.BringToFront()
                    FMnth.MdiParent = Me
                    If Label9.Text = "1" Then
                        FMnth.Button1_Click(sender, e)
                    Else
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the Dieties handler, for FNum with Label1 code "9".
    ''' </summary>
    Public Sub FavorableNumberToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FavorableNumberToolStripMenuItem.Click
        Try
            If FNum.Visible Then
                FNum.BringToFront()
                Label1.Text = "9"
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False

                    FNum.Button1_Click(sender, e)
                    FNum.Label4.Visible = False
                    FNum.Label5.Visible = False
                    FNum.Panel1.Enabled = False
                Else
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "9"
                If Label2.Text <> "" Then
                    FNum.Show()
                    FNum.BringToFront()
                    FNum.MdiParent = Me
                    If Label9.Text = "1" Then
                        FNum.Button1_Click(sender, e)
                    Else
                    End If
                Else
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
                QuestionsToolStripMenuItem.Visible = False
                QuestionsToolStripMenuItem2.Visible = False
                RelationWithToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other menu handlers, this one refills Rltn.ComboBox1 on every click, even when
    ''' Rltn is already open. It can also show RelationWithToolStripMenuItem instead of always
    ''' hiding it.
    ''' </summary>
    Public Sub RelationshipToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RelationshipToolStripMenuItem.Click
        Try
            ' Clearing first keeps the list from gaining a second copy of every entry each time
            ' the menu is clicked.
            Rltn.ComboBox1.Items.Clear()
            ' When Eng is checked, the entries come from Rltnshp; otherwise they come from
            ' RltnshpH. Both lists are sorted by RltnWth.
            If Eng.Checked = True Then
                entry_combo("Select RltnWth from Rltnshp order by RltnWth ", Rltn.ComboBox1)
            Else
                entry_combo("Select RltnWth from RltnshpH order by RltnWth ", Rltn.ComboBox1)
            End If

            If Rltn.Visible Then
                Rltn.BringToFront()
                Label1.Text = "10"
                ' On this already-open path Button1_Click is not called. Instead the RelationWith
                ' menu is shown with its drop-down opened, and Rltn's Label4, Label5 and Panel1
                ' are hidden or disabled.
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem.Visible = False
                    QuestionsToolStripMenuItem2.Visible = False
                    RelationWithToolStripMenuItem.Visible = True
                    QsnMenuTool.Visible = False
                    Rltn.Label4.Visible = False
                    Rltn.Label5.Visible = False
                    Rltn.Panel1.Enabled = False
                    RelationWithToolStripMenuItem.ShowDropDown()
                Else
                    QuestionsToolStripMenuItem.Visible = False
                    QuestionsToolStripMenuItem2.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "10"
                If Label2.Text <> "" Then
                    Rltn.Show()
                    Rltn.BringToFront()
                    Rltn.MdiParent = Me
                    ' A first opening with Label9 = "1" does call Button1_Click, unlike the
                    ' already-open path above.
                    If Label9.Text = "1" Then
                        Rltn.Button1_Click(sender, e)
                    Else
                    End If
                    ' Label6 = "Yes" decides whether the RelationWith menu is offered after Rltn
                    ' opens; any other value hides it along with the other three items.
                    If Label6.Text = "Yes" Then
                        QuestionsToolStripMenuItem.Visible = False
                        QuestionsToolStripMenuItem2.Visible = False
                        RelationWithToolStripMenuItem.Visible = True
                        QsnMenuTool.Visible = False
                    Else
                        QuestionsToolStripMenuItem.Visible = False
                        QuestionsToolStripMenuItem2.Visible = False
                        RelationWithToolStripMenuItem.Visible = False
                        QsnMenuTool.Visible = False
                    End If
                Else
                    ' With no Label2 value, UserInformation opens and the menu items keep their
                    ' current visibility, because the hiding steps sit inside the Label2 branch in
                    ' this handler.
                    UserInformation.Show()
                    UserInformation.MdiParent = Me
                    UserInformation.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
