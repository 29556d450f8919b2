' Handles starting a new customer session in the main MDI window and opening the yes-or-no
' question screen. Before any reset, rows in the Prnt work table can be saved: they are copied
' into Cus_Record, and the customer is added to or updated in UsrInfo with a serial number drawn
' from BNme. The reset then clears the per-session status flags and answer tables, hides the
' question menus and blanks the shared labels. Mdi_Load picks the language from Lng and finishes
' by calling NewToolStripMenuItem_Click, so every launch starts with a fresh session and the
' user-information dialog. Label2, Label5, Label8 and Label9 act as shared state read by the
' handlers here.
Imports System.Data.OleDb

Partial Public Class Mdi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the session like NewToolStripMenuItem_Click, but leaves open MDI children open, does
    ''' not change Label8, Label9 or the main menu items, and shows the shared UserInformation form
    ''' as a non-modal MDI child.
    ''' </summary>
    Sub nw()
        Try
            ' The save prompt appears only when Prnt holds at least one row; with an empty Prnt
            ' the code goes straight to the reset.
            If execute_scalar("Select count(*) from Prnt") > 0 Then
                Dim a1 As String
                ' The MsgBox result is stored in a String and compared with vbNo and vbCancel, so
                ' Yes falls through to Else; closing the box counts as Cancel and leaves
                ' everything untouched.
                a1 = MsgBox("Do You Want To Save This Record Or Not?", MsgBoxStyle.YesNoCancel)
                If a1 = vbNo Then
                    executenonquery("Delete * from Prnt")
                ElseIf a1 = vbCancel Then
                    Exit Sub
                Else
                    ' Rows already stored for this mobile number (Label2) are deleted first, so a
                    ' second save for the same customer replaces the earlier rows instead of
                    ' adding a second set. Doubling each quote lets a value like a'b sit inside
                    ' the SQL literal as a''b.
                    executenonquery("Delete * from Cus_Record where Mbl='" & Label2.Text.Replace("'", "''") & "'")
                    executenonquery("Insert into Cus_Record Select * from Prnt")
                    MsgBox("Record Saved.")
                    ' Prnt is emptied only after its rows have been copied; clearing it earlier
                    ' would leave nothing to insert.
                    executenonquery("Delete * from Prnt")

                    ' bn is read from BNme row 1 before the UsrInfo lookup, because the second
                    ' executereader reuses MyReader. If row 1 is missing, bn keeps its earlier
                    ' value.
                    executereader("Select * from BNme where Id=1")
                    If MyReader.Read = True Then
                        bn = MyReader("V")
                    End If

                    executereader("Select * from UsrInfo where MblNo='" & Mbl.Text.Replace("'", "''") & "'")
                    If MyReader.Read = True Then
                        ' The Nme column joins the serial and the name: with bn = 7 and name Test
                        ' it stores "7 - Test", and BNme.v then becomes 8. DOE takes today's date
                        ' in the current culture's short format.
                        executenonquery("Update UsrInfo set Name='" & Nme.Text.Replace("'", "''") & "',DOB='" & Label11.Text.Replace("'", "''") & "',Nme='" & bn & " - " & Nme.Text.Replace("'", "''") & "',DOE='" & Date.Now.ToShortDateString & "'where MblNo='" & MyReader("MblNo") & "'")
                        executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                    Else
                        executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" & Nme.Text.Replace("'", "''") & "','" & bn & " - " & Nme.Text.Replace("'", "''") & "','" & Mbl.Text.Replace("'", "''") & "','" & Label11.Text.Replace("'", "''") & "','" & Date.Now.ToShortDateString & "')")
                        executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                    End If
                End If
            End If

            ' From here on the session reset runs whether or not anything was saved, unless Cancel
            ' was chosen.
            qsnCountr = 0
            CardShuffle.Qsn.Visible = False
            CardShuffle.Button3.Enabled = False
            CardShuffle.Label3.Visible = False
            CardShuffle.ComboBox1.Visible = False
            CardShuffle.RichTextBox1.Visible = False
            QuestionsToolStripMenuItem.Visible = False
            QuestionsToolStripMenuItem2.Visible = False
            RelationWithToolStripMenuItem.Visible = False


            ' NO is the Access SQL false keyword. Clearing Stts and Stts1 on every row, together
            ' with SaveQA and SaveYsNo, discards the questions and relationships marked or
            ' answered in the previous session.
            executenonquery("Update Ques set Stts=NO where ID>0")
            executenonquery("Update QuesH set Stts=NO where ID>0")
            executenonquery("Delete * from SaveQA")
            executenonquery("Update Ques set Stts1=NO where ID>0")
            executenonquery("Update QuesH set Stts1=NO where ID>0")
            executenonquery("Delete * from SaveYsNo")
            executenonquery("Update Rltnshp set Stts=NO where ID>0")
            executenonquery("Update RltnshpH set Stts=NO where ID>0")

            '계산조건 값을 클리어한다. Clear general variables
            Label1.Text = ""
            Label2.Text = ""
            Label3.Text = ""
            Label4.Text = ""
            Label5.Text = ""
            Label6.Text = ""

            ok = 0
            FQ = 0

            Me.Text = "MIBENIA-3 Card Master ( Future Through 52 Playing Cards )"

            UserInformation.Show()
            UserInformation.BringToFront()
            UserInformation.MdiParent = Me
            ' The combo is cleared before it is refilled, so it shows only the relationship names
            ' of the current language's table (Rltnshp for English, RltnshpH otherwise), sorted by
            ' RltnWth.
            ToolStripComboBox1.Items.Clear()
            If Eng.Checked = True Then
                entry_toolcombo("Select RltnWth from Rltnshp order by RltnWth ", ToolStripComboBox1)
            Else
                entry_toolcombo("Select RltnWth from Rltnshph order by RltnWth ", ToolStripComboBox1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Try

            ' When Label8 is "10", any pending Prnt rows are discarded without asking. Label8 is
            ' set back to "1" further down.
            If Label8.Text = "10" Then
                executenonquery("Delete * from Prnt")
            Else
                If execute_scalar("Select count(*) from Prnt") > 0 Then
                    Dim a1 As String
                    a1 = MsgBox("Do You Want To Save This Record Or Not?", MsgBoxStyle.YesNoCancel)
                    If a1 = vbNo Then
                        executenonquery("Delete * from Prnt")
                    ElseIf a1 = vbCancel Then
                        Exit Sub
                    Else
                        executenonquery("Delete * from Cus_Record where Mbl='" & Label2.Text.Replace("'", "''") & "'")
                        executenonquery("Insert into Cus_Record Select * from Prnt")
                        MsgBox("Record Saved.")
                        executenonquery("Delete * from Prnt")

                        executereader("Select * from BNme where Id=1")
                        If MyReader.Read = True Then
                            bn = MyReader("V")
                        End If

                        executereader("Select * from UsrInfo where MblNo='" & Mbl.Text.Replace("'", "''") & "'")
                        If MyReader.Read = True Then
                            ' This update writes only Name, DOB and DOE. Unlike nw, it leaves the
                            ' Nme column and the BNme counter unchanged; the counter advances only
                            ' when a new UsrInfo row is inserted.
                            executenonquery("Update UsrInfo set Name='" & Nme.Text.Replace("'", "''") & "',DOB='" & Label11.Text.Replace("'", "''") & "',DOE='" & Date.Now.ToShortDateString & "'where MblNo='" & MyReader("MblNo") & "'")
                        Else
                            executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" & Nme.Text.Replace("'", "''") & "','" & bn & " - " & Nme.Text.Replace("'", "''") & "','" & Mbl.Text.Replace("'", "''") & "','" & Label11.Text.Replace("'", "''") & "','" & Date.Now.ToShortDateString & "')")
                            executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                        End If
                    End If
                End If
            End If


            Dim ChildForm As Form
            ' Every open MDI child is closed here, so no screen from the previous customer stays
            ' open after the reset.
            For Each ChildForm In Me.MdiChildren
                ChildForm.Close()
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
            executenonquery("Update Ques set Stts=NO where ID>0")
            executenonquery("Update QuesH set Stts=NO where ID>0")
            executenonquery("Delete * from SaveQA")
            executenonquery("Update Ques set Stts1=NO where ID>0")
            executenonquery("Update QuesH set Stts1=NO where ID>0")
            executenonquery("Delete * from SaveYsNo")
            executenonquery("Update Rltnshp set Stts=NO where ID>0")
            executenonquery("Update RltnshpH set Stts=NO where ID>0")

            'RESET GENERAL VARIBLES TO CLEAR
            Label1.Text = ""
            Label2.Text = ""
            Label3.Text = ""
            Label4.Text = ""
            Label5.Text = ""
            Label6.Text = ""

            ok = 0
            FQ = 0
            Me.Text = "MIBENIA-3 Card Master ( Future Through 52 Playing Cards )"
            OpenToolStripMenuItem.Visible = True
            NewToolStripMenuItem.Visible = True
            SaveToolStripMenuItem.Visible = True
            CarToolStripMenuItem.Visible = True
            YesOrNoToolStripMenuItem.Visible = True
            YourDietyToolStripMenuItem.Visible = True
            RemedyToolStripMenuItem.Visible = True
            FavorableMonthToolStripMenuItem.Visible = True
            FavourableWeekToolStripMenuItem.Visible = True
            FavouToolStripMenuItem.Visible = True
            FavorableNumberToolStripMenuItem.Visible = True
            FavorableColorsToolStripMenuItem.Visible = True
            RelationshipToolStripMenuItem.Visible = True
            SuccessOrFailureToolStripMenuItem.Visible = True

            Label8.Text = "1"
            ' Label9 reset to "0" means that, until something sets it to "1" again,
            ' YesOrNoToolStripMenuItem_Click will not auto-run YesNo.Button1_Click.
            Label9.Text = "0"

            ' A new UserInformation instance is shown modally, so the rest of this handler waits
            ' until the dialog closes.
            Dim frm1 As New UserInformation
            frm1.ShowDialog()


            ToolStripComboBox1.Items.Clear()
            If Eng.Checked = True Then
                entry_toolcombo("Select RltnWth from Rltnshp order by RltnWth ", ToolStripComboBox1)
            Else
                entry_toolcombo("Select RltnWth from RltnshpH order by RltnWth ", ToolStripComboBox1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Mdi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Splsh is reduced to zero width and height, so it takes up no space on screen.
            Splsh.Height = 0
            Splsh.Width = 0
            Label2.Text = "" 'CatchMobileNumber
            Label3.Text = "" 'CatchCardNumberForQsn
            Label3.Text = "" 'CatchQsnNumberForQsn
            Label5.Text = "" 'CatchAnswerForQsn
            ' Unlike the later resets, startup also empties Prnt before the New handler runs. That
            ' handler therefore finds Prnt empty and shows no save prompt at launch.
            executenonquery("Update Ques set Stts=NO where ID>0")
            executenonquery("Update QuesH set Stts=NO where ID>0")
            executenonquery("Delete * from SaveQA")
            executenonquery("Delete * from Prnt")
            executenonquery("Update Rltnshp set Stts=NO where ID>0")
            executenonquery("Update RltnshpH set Stts=NO where ID>0")

            executenonquery("Update Ques set Stts1=NO where ID>0")
            executenonquery("Update QuesH set Stts1=NO where ID>0")
            executenonquery("Delete * from SaveYsNo")

            ToolStripComboBox1.Items.Clear()

            ' The language comes from row 1 of Lng. Any Lang value other than "English" selects
            ' Hindi and its fonts. If the row is missing, neither radio button is set here and Eng
            ' keeps its designer state.
            executereader("Select * from Lng where id=1")
            If MyReader.Read = True Then

                If MyReader("Lang") = "English" Then
                    Eng.Checked = True
                    EnglishToolStripMenuItem.Checked = True
                    HindiToolStripMenuItem.Checked = False
                    CardShuffle.Qsn.Font = New System.Drawing.Font("Nina", 9.75!, System.Drawing.FontStyle.Bold)
                    CardShuffle.RichTextBox1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Label10.Text = "English"
                Else
                    Hin.Checked = True
                    HindiToolStripMenuItem.Checked = True
                    EnglishToolStripMenuItem.Checked = False
                    CardShuffle.Qsn.Font = New System.Drawing.Font("FS Hindi", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    CardShuffle.RichTextBox1.Font = New System.Drawing.Font("FS Hindi", 12.7!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Label10.Text = "Hindi"
                End If
            End If

            If Eng.Checked = True Then
                entry_toolcombo("Select RltnWth from Rltnshp order by RltnWth ", ToolStripComboBox1)
            Else
                entry_toolcombo("Select RltnWth from RltnshpH order by RltnWth ", ToolStripComboBox1)
            End If


            ' Calling the New handler last closes any children, resets the session and opens the
            ' user-information dialog, so the first customer is entered before anything else.
            NewToolStripMenuItem_Click(sender, e)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes MnulCrd2 and then shows it again as a modal dialog. BringToFront runs only after that
    ''' dialog has been closed.
    ''' </summary>
    Sub rst()
        'RESET
        MnulCrd2.Close()
        MnulCrd2.ShowDialog()
        MnulCrd2.BringToFront()
    End Sub
    ''' <summary>
    ''' Hides the question, relation and question-tool menus without touching any data.
    ''' </summary>
    Sub clsall()
        QuestionsToolStripMenuItem.Visible = False
        QuestionsToolStripMenuItem2.Visible = False
        RelationWithToolStripMenuItem.Visible = False
        QsnMenuTool.Visible = False
    End Sub
    ''' <summary>
    ''' Fills YesNo.ComboBox1 with the Q1 questions in ID order, from Ques for English or from QuesH
    ''' otherwise. Then either brings an open YesNo forward or opens it for the current customer.
    ''' </summary>
    Public Sub YesOrNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesOrNoToolStripMenuItem.Click
        Try
            YesNo.ComboBox1.Items.Clear()
            If Eng.Checked = True Then
                entry_combo("Select Q1 from Ques order by ID ", YesNo.ComboBox1)
            Else
                entry_combo("Select Q1 from QuesH order by ID ", YesNo.ComboBox1)
            End If

            ' If YesNo is already open, it is only raised. When Label9 is "1", the second question
            ' menu is shown and dropped down, while YesNo's Label4, Label5 and Panel1 are hidden
            ' or disabled; otherwise all question menus are hidden.
            If YesNo.Visible = True Then
                YesNo.BringToFront()
                ' Label1 is set to "3" on both paths, marking the yes-or-no screen as the active
                ' one.
                Label1.Text = "3"
                If Label9.Text = "1" Then
                    QuestionsToolStripMenuItem2.Visible = True
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                    YesNo.Label4.Visible = False
                    YesNo.Label5.Visible = False
                    YesNo.Panel1.Enabled = False
                    QuestionsToolStripMenuItem2.ShowDropDown()
                Else
                    QuestionsToolStripMenuItem2.Visible = False
                    QuestionsToolStripMenuItem.Visible = False
                    RelationWithToolStripMenuItem.Visible = False
                    QsnMenuTool.Visible = False
                End If
            Else
                Label1.Text = "3"
                ' A non-empty Label2, which holds the customer's mobile number, is required before
                ' YesNo can open; otherwise the user-information form is shown instead.
                If Label2.Text <> "" Then
                    YesNo.Show()
                    YesNo.BringToFront()
                    YesNo.MdiParent = Me
                    If Label9.Text = "1" Then
                        ' With Label9 at "1", YesNo's Button1 handler runs at once, as though its
                        ' button had been clicked.
                        YesNo.Button1_Click(sender, e)
                    Else

                    End If
                    ' The second question menu appears only when Label5, the stored answer, is
                    ' exactly "Yes".
                    If Label5.Text = "Yes" Then
                        QuestionsToolStripMenuItem2.Visible = True
                        QuestionsToolStripMenuItem.Visible = False
                        RelationWithToolStripMenuItem.Visible = False
                        QsnMenuTool.Visible = False
                    Else
                        QuestionsToolStripMenuItem2.Visible = False
                        QuestionsToolStripMenuItem.Visible = False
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
    ''' <summary>
    ''' Each of y1 to y12 copies its menu text into YesNo.ComboBox1, making that preset question the
    ''' current one.
    ''' </summary>
    Private Sub y1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y1.Click
        Try
            YesNo.ComboBox1.Text = y1.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y2.Click
        Try
            YesNo.ComboBox1.Text = y2.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y3.Click
        Try
            YesNo.ComboBox1.Text = y3.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y4.Click
        Try
            YesNo.ComboBox1.Text = y4.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y5.Click
        Try
            YesNo.ComboBox1.Text = y5.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y6.Click
        Try
            YesNo.ComboBox1.Text = y6.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y7.Click
        Try
            YesNo.ComboBox1.Text = y7.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y8.Click
        Try
            YesNo.ComboBox1.Text = y8.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y9.Click
        Try
            YesNo.ComboBox1.Text = y9.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y10.Click
        Try
            YesNo.ComboBox1.Text = y10.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y11.Click
        Try
            YesNo.ComboBox1.Text = y11.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub y12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y12.Click
        Try
            YesNo.ComboBox1.Text = y12.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The thirteenth item does not set a question; it opens OtrQsn modally.
    ''' </summary>
    Sub y13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y13.Click
        Try
            OtrQsn.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
