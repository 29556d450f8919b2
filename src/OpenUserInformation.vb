''' <summary>
''' A form that looks up a user by mobile number, name or entry date in the UsrInfo table, then
''' either saves that user's details and opens a reading window, or opens a saved customer record.
''' The lookup handlers fill txtName, txtMbl, txtDOB and Label5 from the first matching row, read
''' through the shared MyReader after each executereader call. Button1_Click copies the entries onto
''' Mdi, inserts or updates UsrInfo, and opens the child form picked by Mdi.Label1. BtnSve_Click
''' copies the Cus_Record rows for the number into Prnt, sets Mdi's language option and hides Mdi's
''' reading menu items.
''' </summary>
Public Class OpenUserInformation

    Private mbl As String

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' Keys that IsNumber rejects are marked handled, so they never reach the box.
            If IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Both tests are evaluated because And does not short-circuit. A number made only of
            ' spaces fails the trimmed test and gets the message at the end.
            If txtMbl.Text <> "" And txtMbl.Text.Trim <> "" Then
                If txtName.Text <> "" And txtName.Text.Trim <> "" Then
                    ' The window title shows the name only when the name is not blank.
                    Mdi.Text = "MIBENIA-3 Card Master ( Future Through 52 Playing Cards ) - [" & txtName.Text & "]"
                Else

                End If

                Mdi.Label2.Text = txtMbl.Text
                Mdi.txtd.Text = txtDOB.Text
                Mdi.Nme.Text = txtName.Text
                Mdi.Mbl.Text = txtMbl.Text
                ' Single quotes are doubled so a quote in the number stays data in the SQL text. A
                ' row found here means the user exists and is updated; no row means a new insert.
                executereader("Select * from UsrInfo where MblNo='" & txtMbl.Text.Replace("'", "''") & "'")
                If MyReader.Read Then
                    ' If another mobile number already has this name, the stored name gets the DOB
                    ' appended to tell the two apart. For example, Test with DOB 05/06/1990 is
                    ' saved as "Test [05/06/1990]".
                    If execute_scalar("Select count(*) from UsrInfo where Nme='" & txtName.Text.Replace("'", "''") & "' and MblNo<>'" & txtMbl.Text.Replace("'", "''") & "'") > 0 Then
                        ' The update is keyed by the MblNo read from the found row and stamps DOE
                        ' with today's short date.
                        executenonquery("Update UsrInfo set Nme='" & txtName.Text.Replace("'", "''") & " [" & txtDOB.Text & "]',DOB='" & txtDOB.Text & "',DOE='" & Date.Now.ToShortDateString & "'where MblNo='" & MyReader("MblNo").ToString().Replace("'", "''") & "'")
                    Else
                        executenonquery("Update UsrInfo set Nme='" & txtName.Text.Replace("'", "''") & "',DOB='" & txtDOB.Text & "',DOE='" & Date.Now.ToShortDateString & "'where MblNo='" & MyReader("MblNo").ToString().Replace("'", "''") & "'")
                    End If
                Else
                    ' For a new number any existing row with the same name counts, because no row
                    ' yet has this number to exclude.
                    If execute_scalar("Select count(*) from UsrInfo where Nme='" & txtName.Text.Replace("'", "''") & "'") > 0 Then
                        executenonquery("Insert into UsrInfo(Nme,MblNo,DOB,DOE)values('" & txtName.Text.Replace("'", "''") & " [" & txtDOB.Text & "]','" & txtMbl.Text.Replace("'", "''") & "','" & txtDOB.Text & "','" & Date.Now.ToShortDateString & "')")
                    Else
                        executenonquery("Insert into UsrInfo(Nme,MblNo,DOB,DOE)values('" & txtName.Text.Replace("'", "''") & "','" & txtMbl.Text.Replace("'", "''") & "','" & txtDOB.Text & "','" & Date.Now.ToShortDateString & "')")
                    End If
                End If
                Mdi.Label3.Text = txtMbl.Text
                ' Label1 holds the text "1" to "12", and each value opens one child form, shows it
                ' in front and sets Mdi as its parent. Any other value opens nothing and closes
                ' this form, which stays open in the other branches.
                If Mdi.Label1.Text = "1" Then
                    CardShuffle.Show()
                    CardShuffle.BringToFront()
                    CardShuffle.MdiParent = Mdi

                ElseIf Mdi.Label1.Text = "2" Then
                    TimingOfEvents.Show()
                    TimingOfEvents.BringToFront()
                    TimingOfEvents.MdiParent = Mdi
                ElseIf Mdi.Label1.Text = "3" Then
                    YesNo.Show()
                    YesNo.BringToFront()
                    YesNo.MdiParent = Mdi

                ElseIf Mdi.Label1.Text = "4" Then
                    Dieties.Show()
                    Dieties.BringToFront()
                    Dieties.MdiParent = Mdi
                ElseIf Mdi.Label1.Text = "5" Then
                    Remedies.Show()
                    Remedies.BringToFront()
                    Remedies.MdiParent = Mdi

                ElseIf Mdi.Label1.Text = "6" Then
                    FDays.Show()
                    FDays.BringToFront()
                    FDays.MdiParent = Mdi
                ElseIf Mdi.Label1.Text = "7" Then
                    FWk.Show()
                    FWk.BringToFront()
                    FWk.MdiParent = Mdi
                ElseIf Mdi.Label1.Text = "8" Then
                    FMnth.Show()
                    FMnth.BringToFront()
                    FMnth.MdiParent = Mdi
                ElseIf Mdi.Label1.Text = "9" Then
                    FNum.Show()
                    FNum.BringToFront()
                    FNum.MdiParent = Mdi
                ElseIf Mdi.Label1.Text = "10" Then
                    Rltn.Show()
                    Rltn.BringToFront()
                    Rltn.MdiParent = Mdi
                ElseIf Mdi.Label1.Text = "11" Then
                    FClr.Show()
                    FClr.BringToFront()
                    FClr.MdiParent = Mdi

                ElseIf Mdi.Label1.Text = "12" Then
                    ScsFlr.Show()
                    ScsFlr.BringToFront()
                    ScsFlr.MdiParent = Mdi
                Else
                    Me.Close()
                End If
            Else
                MsgBox("        Mobile No. Must Be Required !")
                txtMbl.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' A typed apostrophe is swapped for BACKSPACE, so it is handled as that key instead of
            ' being inserted into the name.
            If e.KeyChar = "'" Then
                e.KeyChar = BACKSPACE
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtMbl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' IndexOf gives the position of the first "0", and the string "0" is converted for the
            ' numeric comparison. So this is true only when the number starts with 0. "09876…"
            ' allows 11 characters, while "98076…" (IndexOf 2) or no zero at all (IndexOf -1)
            ' allows 10.
            If txtMbl.Text.IndexOf("0") = "0" Then
                txtMbl.MaxLength = 11
            Else
                txtMbl.MaxLength = 10
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OpenUserInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting both limits to the current size stops the form from being resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            txtName.Focus()
            ' A date of birth cannot be after today.
            txtDOB.MaxDate = Date.Now.Date
            Label5.Text = Date.Now.Date.ToShortDateString
            ' "01/01/1900" is the placeholder DOB used throughout whenever no user is found.
            txtDOB.Text = "01/01/1900"


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub BtnSve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSve.Click
        Try
            If txtMbl.Text <> "" And txtMbl.Text.Trim <> "" Then

                ' The record is opened only when Cus_Record has at least one row for this number.
                If execute_scalar("select count(*) from Cus_Record where Mbl='" & txtMbl.Text.Replace("'", "''") & "'") > 0 Then


                    ' Prnt is emptied first, so after the copy it holds only this customer's rows.
                    ' Insert … select * needs Prnt's columns to match Cus_Record's in count and
                    ' order.
                    executenonquery("Delete * from Prnt")

                    executenonquery("Insert into Prnt select * from Cus_Record where Mbl='" & txtMbl.Text.Replace("'", "''") & "'")
                    executereader("Select * from Cus_Record where Mbl='" & txtMbl.Text.Replace("'", "''") & "'")
                    If MyReader.Read Then
                        ' Only the exact value "English" in column L checks Eng; every other value
                        ' checks Hin.
                        If MyReader("L") = "English" Then
                            Mdi.Eng.Checked = True
                        Else
                            Mdi.Hin.Checked = True
                        End If

                    End If

                    ' Close does not end this handler, so the Mdi menu changes below still run
                    ' after the form closes.
                    Close()
                    Mdi.SaveToolStripMenuItem.Visible = False
                    Mdi.CarToolStripMenuItem.Visible = False
                    Mdi.TimingOfEventsToolStripMenuItem.Visible = False
                    Mdi.YesOrNoToolStripMenuItem.Visible = False
                    Mdi.YourDietyToolStripMenuItem.Visible = False
                    Mdi.RemedyToolStripMenuItem.Visible = False

                    Mdi.FavorableMonthToolStripMenuItem.Visible = False
                    Mdi.FavourableWeekToolStripMenuItem.Visible = False
                    Mdi.FavouToolStripMenuItem.Visible = False
                    Mdi.FavorableNumberToolStripMenuItem.Visible = False
                    Mdi.FavorableColorsToolStripMenuItem.Visible = False

                    Mdi.RelationshipToolStripMenuItem.Visible = False

                    Mdi.SuccessOrFailureToolStripMenuItem.Visible = False
                    Mdi.Label8.Text = "10"
                Else
                    MsgBox("There Is No Record To Open !!")
                    txtMbl.Focus()
                    Exit Sub

                End If
            Else

                MsgBox("        Mobile No. Must Be Required !")
                txtMbl.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnPcd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPcd.Click
        Try
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtMbl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMbl.SelectedIndexChanged
        Try
            ' Picking a number from the list fills the name, DOB and entry date from its first
            ' UsrInfo row. With no row, the name is cleared and the DOB reset, but Label5 keeps
            ' its old text.
            executereader("Select * from UsrInfo where MblNo='" & txtMbl.Text.Replace("'", "''") & "'")
            If MyReader.Read Then
                txtName.Text = MyReader("Nme")
                txtDOB.Text = MyReader("DOB")
                Label5.Text = MyReader("DOE")
            Else
                txtName.Text = ""
                txtDOB.Text = "01/01/1900"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub



    Private Sub txtMbl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMbl.KeyPress
        Try
            ' Checking RadioButton1 raises RadioButton1_CheckedChanged, which clears txtMbl and
            ' reloads both lists before this key is processed.
            If RadioButton1.Checked = False Then
                RadioButton1.Checked = True

                txtMbl.Focus()
            End If
            If IsNumber(e.KeyChar) = False Then
                e.Handled = True
                Exit Sub
            End If

            ' This branch is reached only for keys that IsNumber accepted.
            If e.KeyChar = vbBack And txtMbl.Text <> "" Then

                ' KeyPress fires before the box changes, so the number left after the backspace is
                ' worked out arithmetically. For "98765": 98765 Mod 10 = 5, 98765 - 5 = 98760, and
                ' 98760 / 10 = 9876, so '9876' is queried. A leading zero is lost in the Double,
                ' and the caret is assumed to be at the end.
                Dim number As Double = txtMbl.Text
                Dim lastDigit As Double = number Mod 10
                Dim zeroed As Double = number - lastDigit
                entry_combo("Select Nme from UsrInfo where MblNo='" & zeroed / 10 & "'", txtName)


                executereader("Select * from UsrInfo where MblNo='" & zeroed / 10 & "'")

                If MyReader.Read Then
                    txtName.Text = MyReader("Nme")

                    ' END is sent to whichever control has focus.
                    SendKeys.Send("{END}")
                    txtDOB.Text = MyReader("DOB")
                    Label5.Text = MyReader("DOE")
                Else

                    ' With no match, the name list goes back to every stored name, and DOB and
                    ' Label5 show placeholders.
                    txtName.Items.Clear()

                    entry_combo("Select Nme From UsrInfo", txtName)

                    txtDOB.Text = "01/01/1900"
                    Label5.Text = "xxxxxxxxxx"

                End If
            Else
                ' The new key is not in Text yet, so it is appended to query the number as it will
                ' be. With "98765" and the key 4, '987654' is looked up.
                executereader("Select * from UsrInfo where MblNo='" & txtMbl.Text.Replace("'", "''") & e.KeyChar & "'")

                If MyReader.Read Then
                    txtName.Text = MyReader("Nme")
                    ' This selects the last character of the text as it stands before the typed
                    ' key is inserted.
                    txtMbl.Select(txtMbl.Text.Length - 1, 1)

                    txtDOB.Text = MyReader("DOB")
                    Label5.Text = MyReader("DOE")
                Else

                    txtName.Items.Clear()

                    entry_combo("Select Nme From UsrInfo", txtName)
                    txtDOB.Text = "01/01/1900"
                    Label5.Text = "xxxxxxxxxx"
                End If
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            ' Date mode shows the picker and limits both lists to users whose DOE text equals the
            ' picker's Text. DOE must therefore be stored in the same format as the picker
            ' displays it; blank names are left out of the name list.
            txtDOB.Text = "01/01/1900"
            DateTimePicker1.Visible = True
            txtName.Items.Clear()
            entry_combo("Select Nme from UsrInfo where Nme<>'' and DOE='" & DateTimePicker1.Text & "'", txtName)

            txtMbl.Items.Clear()
            txtMbl.Text = ""
            entry_combo("Select MblNo from UsrInfo where DOE='" & DateTimePicker1.Text & "'", txtMbl)
            DateTimePicker1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            txtDOB.Text = "01/01/1900"
            DateTimePicker1.Visible = False
            txtName.Items.Clear()
            ' All-users mode lists every non-blank name and every stored number.
            entry_combo("Select Nme from UsrInfo where Nme<>''", txtName)
            txtMbl.Items.Clear()
            txtMbl.Text = ""
            entry_combo("Select MblNo from UsrInfo", txtMbl)
            txtName.Focus()
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Try
            txtDOB.Text = "01/01/1900"
            txtName.Items.Clear()
            ' Unlike the radio handlers, this reloads the lists but leaves txtMbl's current text
            ' in place, and it shows the chosen date in Label5.
            entry_combo("Select Nme from UsrInfo where Nme<>'' and DOE='" & DateTimePicker1.Text & "'", txtName)
            txtMbl.Items.Clear()
            entry_combo("Select MblNo from UsrInfo where DOE='" & DateTimePicker1.Text & "'", txtMbl)

            Label5.Text = DateTimePicker1.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.SelectedIndexChanged
        Try
            ' The first row with this exact name supplies the number, DOB and entry date. Names
            ' with the DOB suffix from Button1_Click must be selected with that suffix to match.
            executereader("Select * from UsrInfo where Nme='" & txtName.Text.Replace("'", "''") & "'")
            If MyReader.Read Then
                txtMbl.Text = MyReader("MblNo")
                txtDOB.Text = MyReader("DOB")
                Label5.Text = MyReader("DOE")
            Else
                txtName.Text = ""
                txtDOB.Text = "01/01/1900"
                Label5.Text = "xxxxxxxxxx"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
