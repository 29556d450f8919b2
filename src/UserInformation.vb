''' <summary>
''' Collects a customer's name, mobile number and date of birth, stores them in the UsrInfo table,
''' and passes them to the Mdi parent form before opening one of several child forms. Three buttons
''' share the same mobile check: the field must be non-blank, every character must pass IsNumber,
''' and the length must be 11 when the text starts with '0' and 10 otherwise, with a Yes/No prompt
''' that can let a wrong length through. BtnSve only saves and clears the form, btnSvePrcd saves
''' through fun and then navigates, and btnPcd navigates through fun1 without touching the database.
''' Saved records get a running number from row Id=1 of BNme, held in bn while a save runs. The load
''' handler reads the stored language from Lng, and ComboBox1 writes it back.
''' </summary>
Public Class UserInformation
    ''' <summary>
    ''' Running number read from column V of BNme row Id=1; it prefixes the Nme column of a saved
    ''' record and is written back as bn + 1 afterward. It is reloaded before each use, so its value
    ''' between clicks does not matter.
    ''' </summary>
    Dim bn As Long


    Private Sub txtMbl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMbl.KeyPress
        Try
            ' Any typed character that IsNumber does not accept is marked handled, so it never
            ' reaches the box; KeyPress is not raised for pasted text, which is why the buttons
            ' check every character again.
            If Not IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnSvePrcd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSvePrcd.Click
        Try
            ' The second test catches text made only of spaces, which the first test lets through.
            If txtMbl.Text <> "" And txtMbl.Text.Trim() <> "" Then
                ' Stops at the first character IsNumber rejects, shows the error and leaves before
                ' any database work or navigation.
                For i As Integer = 0 To txtMbl.TextLength - 1
                    If (IsNumber(txtMbl.Text(i))) Then
                    Else
                        MsgBox("        Mobile No. Is Not Valid !")
                        txtMbl.Focus()
                        Me.BringToFront()
                        Exit Sub
                    End If
                Next

                Dim z As Integer
                ' IndexOf returns 0 only when the text begins with '0', and the string "0" is
                ' compared as a number, so '09876543210' needs 11 digits while '9876543210' (no
                ' zero, IndexOf -1) or '9800000000' (first zero at 2) needs 10.
                If txtMbl.Text.IndexOf("0") = "0" Then
                    z = 11
                Else
                    z = 10
                End If

                ' A correct length goes straight to fun; any other length asks the user, and Yes
                ' still runs fun, so the length rule can be overridden.
                If txtMbl.Text.Length = z Then
                    MsgBox("This Is A Demo Version, So Every Time You'll Get Same Results.", MsgBoxStyle.Information)
                    Call fun()
                Else
                    Dim dsce As String
                    ' MsgBox returns a MsgBoxResult that is stored as text; the comparison with
                    ' vbYes below converts it back to a number, so the Yes button matches.
                    dsce = MsgBox("        Do You Want To Proceed?", MsgBoxStyle.YesNo, " Not A Valid Mobile Number !")
                    If dsce = vbYes Then
                        MsgBox("This Is A Demo Version, So Every Time You'll Get Same Results.", MsgBoxStyle.Information)
                        Call fun()
                        Exit Sub
                    Else
                        txtMbl.Focus()
                        Me.BringToFront()
                        Exit Sub
                    End If
                End If
            Else
                MsgBox("        Mobile No. Must Be Required !")
                txtMbl.Focus()
                Me.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the form's values onto the Mdi parent, saves or refreshes the UsrInfo record for this
    ''' mobile number, and opens the next form. It has no error handler, so a failed query or form
    ''' call ends up in btnSvePrcd_Click's catch.
    ''' </summary>
    Private Sub fun()
        ' A blank name leaves the parent's caption unchanged instead of appending empty brackets.
        If txtName.Text <> "" And txtName.Text.Trim <> "" Then
            Mdi.Text = "MIBENIA-3 Card Master ( Future Through 52 Playing Cards ) - [" + txtName.Text + "]"
        Else

        End If

        ' The mobile number goes to Label2, Mbl and Label3, and the date of birth to txtd and
        ' Label11.
        Mdi.Label2.Text = txtMbl.Text : Mdi.txtd.Text = txtDOB.Text : Mdi.Label11.Text = txtDOB.Text : Mdi.Nme.Text = txtName.Text
        Mdi.Mbl.Text = txtMbl.Text
        ' bn is loaded before the UsrInfo lookup because MyReader holds the rows of the most
        ' recent executereader call; reading the counter afterward would lose the UsrInfo row
        ' needed below.
        Call executereader("Select * from BNme where Id=1")
        If MyReader.Read() Then
            bn = MyReader("V")
        End If
        ' An existing row for this number is updated; otherwise a new one is inserted.
        Call executereader("Select * from UsrInfo where MblNo='" + txtMbl.Text + "'")
        If MyReader.Read() Then
            ' The WHERE value is read from the current row of MyReader while the statement string
            ' is built, before executenonquery runs. Single quotes in the name are doubled so they
            ' stay inside the SQL literal. An update here keeps the old Nme and does not advance
            ' the counter.
            Call executenonquery("Update UsrInfo set Name='" & Replace(txtName.Text, "'", "''") & "',DOB='" & txtDOB.Text & "',DOE='" & Date.Now.ToShortDateString() & "'where MblNo='" & MyReader("MblNo") & "'")
        Else
            ' A new record's Nme is the counter followed by the name: with V = 41 and name RAM it
            ' becomes '41 - RAM'. DOE is today's date in the current culture's short date format.
            Call executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" & Replace(txtName.Text, "'", "''") & "','" & bn & " - " & Replace(txtName.Text, "'", "''") & "','" & txtMbl.Text & "','" & txtDOB.Text & "','" & Date.Now.ToShortDateString() & "')")
            ' + binds tighter than &, so bn + 1 is added as a number before joining: 41 gives
            ' v='42'.
            Call executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
        End If

        Mdi.Label3.Text = txtMbl.Text
        ' Manual Feed opens MnulCrd2 and closes this form; otherwise Mdi.Label1 chooses the child
        ' form.
        If ComboBox2.Text = "Manual Feed" Then
            MnulCrd2.Show()
            MnulCrd2.BringToFront()
            MnulCrd2.MdiParent = Mdi
            Me.Close()
        Else


            ' Values '1' to '12' each open their own form and leave this form open; any other
            ' value, including an empty label, opens sfl and closes this form.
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
                sfl.Show()
                sfl.MdiParent = Mdi
                sfl.BringToFront()
                Me.Close()
            End If
        End If
    End Sub
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        Try
            ' An apostrophe is swapped for BACKSPACE so it cannot be typed into the name, which is
            ' later placed inside SQL text.
            If e.KeyChar = "'" Then
                e.KeyChar = BACKSPACE
            End If
            ' Lowercase ASCII letters are shifted down by 32 code points, so 'a' (97) becomes 'A'
            ' (65) and names are entered in capitals; all other characters pass through unchanged.
            If e.KeyChar >= "a" And e.KeyChar <= "z" Then
                e.KeyChar = ChrW(AscW(e.KeyChar) - 32)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtMbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMbl.TextChanged
        Try
            ' Limits typing to 11 characters when the number starts with '0' and to 10 otherwise,
            ' matching the length rule the buttons apply. The limit is recomputed on every change,
            ' so deleting a leading zero drops it to 10.
            If txtMbl.Text.IndexOf("0") = "0" Then
                txtMbl.MaxLength = 11
            Else
                txtMbl.MaxLength = 10
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub UserInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting both limits to the current size keeps the form from being resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            txtName.Focus()
            ' Dates after today cannot be picked; the box starts at 01/01/1900, the same value the
            ' save handler restores after each save.
            txtDOB.MaxDate = Date.Now.Date
            txtDOB.Text = "01/01/1900"
            ComboBox2.Text = "Auto Shuffle"
            ' Only a stored value of exactly 'English' takes the first branch; any other value
            ' selects the Hindi options. If there is no row with id=1, nothing is changed.
            Call executereader("Select * from Lng where id=1")
            If MyReader.Read Then
                If MyReader("Lang") = "English" Then
                    Mdi.Eng.Checked = True
                    Mdi.EnglishToolStripMenuItem.Checked = True
                    Mdi.HindiToolStripMenuItem.Checked = False
                    ComboBox1.Text = "English"
                    ' CardShuffle's question box and text box get the font for the chosen
                    ' language.
                    CardShuffle.Qsn.Font = New Font("Nina", 9.75, System.Drawing.FontStyle.Bold)
                    CardShuffle.RichTextBox1.Font = New Font("Arial", 12.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

                    Mdi.Label10.Text = "English"
                Else
                    Mdi.Hin.Checked = True
                    Mdi.HindiToolStripMenuItem.Checked = True
                    Mdi.EnglishToolStripMenuItem.Checked = False
                    ComboBox1.Text = "Hindi"
                    CardShuffle.Qsn.Font = New Font("FS Hindi", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    CardShuffle.RichTextBox1.Font = New Font("FS Hindi", 12.7, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

                    Mdi.Label10.Text = "Hindi"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the record without leaving the form, then clears the fields for the next entry. Unlike
    ''' fun, an update here also rewrites Nme with the current counter and advances it.
    ''' </summary>
    Private Sub BtnSve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSve.Click
        Try
            If txtMbl.Text <> "" And txtMbl.Text.Trim() <> "" Then

                For i As Integer = 0 To txtMbl.TextLength - 1
                    If (IsNumber(txtMbl.Text(i))) Then
                    Else
                        MsgBox("        Mobile No. Is Not Valid !")
                        txtMbl.Focus()
                        Me.BringToFront()
                        Exit Sub
                    End If
                Next

                Dim z As Integer
                If txtMbl.Text.IndexOf("0") = "0" Then
                    z = 11
                Else
                    z = 10
                End If

                ' The counter is read before the length branch; the insert path and the prompt
                ' path read it again before they use it.
                Call executereader("Select * from BNme where Id=1")
                If MyReader.Read() Then
                    bn = MyReader("V")
                End If
                If txtMbl.Text.Length = z Then
                    ' The lookup runs after bn is read, because MyReader must still hold this
                    ' lookup's row when the WHERE value is taken below.
                    Call executereader("Select * from UsrInfo where MblNo='" + txtMbl.Text + "'")
                    If MyReader.Read() Then
                        Call executenonquery("Update UsrInfo set Name='" & Replace(txtName.Text, "'", "''") & "',DOB='" & txtDOB.Text & "',Nme='" & bn & " - " & Replace(txtName.Text, "'", "''") & "',DOE='" & Date.Now.ToShortDateString() & "'where MblNo='" & MyReader("MblNo") & "'")
                        ' The counter advances after an update as well, so each save in this
                        ' handler uses a new number: a record updated while V = 41 gets '41 -
                        ' NAME', and V becomes 42.
                        Call executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                        MsgBox("          Successfully Updated.")
                        txtName.Text = ""
                        txtMbl.Text = ""
                        ' Restores the date box to its load-time default.
                        txtDOB.Text = "01/01/1900"
                        txtName.Focus()
                        Me.BringToFront()
                    Else
                        Call executereader("Select * from BNme where Id=1")
                        If MyReader.Read() Then
                            bn = MyReader("V")
                        End If
                        Call executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" & Replace(txtName.Text, "'", "''") & "','" & bn & " - " & Replace(txtName.Text, "'", "''") & "','" & txtMbl.Text & "','" & txtDOB.Text & "','" & Date.Now.ToShortDateString() & "')")
                        Call executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                        MsgBox("            Successfully Saved.")
                        txtName.Text = ""
                        txtMbl.Text = ""
                        txtDOB.Text = "01/01/1900"
                        txtName.Focus()
                        Me.BringToFront()
                    End If
                Else
                    ' A wrong length continues only on Yes; the steps that follow repeat the
                    ' correct-length branch.
                    Dim dsce As String = MsgBox("        Do You Want To Proceed?", MsgBoxStyle.YesNo, " Not A Valid Mobile Number !")
                    If dsce = vbYes Then
                        Call executereader("Select * from BNme where Id=1")
                        If MyReader.Read() Then
                            bn = MyReader("V")
                        End If
                        Call executereader("Select * from UsrInfo where MblNo='" + txtMbl.Text + "'")
                        If MyReader.Read() Then
                            Call executenonquery("Update UsrInfo set Name='" & Replace(txtName.Text, "'", "''") & "',DOB='" & txtDOB.Text & "',Nme='" & bn & " - " & Replace(txtName.Text, "'", "''") & "',DOE='" & Date.Now.ToShortDateString() & "'where MblNo='" & MyReader("MblNo") & "'")
                            Call executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")

                            MsgBox("          Successfully Updated.")
                            txtName.Text = ""
                            txtMbl.Text = ""
                            txtDOB.Text = "01/01/1900"
                            txtName.Focus()
                            Me.BringToFront()
                        Else
                            Call executenonquery("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE)values('" & Replace(txtName.Text, "'", "''") & "','" & bn & " - " & Replace(txtName.Text, "'", "''") & "','" & txtMbl.Text & "','" & txtDOB.Text & "','" & Date.Now.ToShortDateString() & "')")
                            Call executenonquery("Update BNme set v='" & bn + 1 & "' where Id=1")
                            MsgBox("            Successfully Saved.")
                            txtName.Text = ""
                            txtMbl.Text = ""
                            txtDOB.Text = "01/01/1900"
                            txtName.Focus()
                            Me.BringToFront()
                        End If
                    Else
                        txtMbl.Focus()
                        Me.BringToFront()
                        Exit Sub
                    End If
                End If
            Else
                MsgBox("        Mobile No. Must Be Required !")
                txtMbl.Focus()
                Me.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Brings the form back to the front after the message box, as the validation paths do.
            Me.BringToFront()
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same mobile checks as btnSvePrcd_Click but continues through fun1, which stores
    ''' nothing.
    ''' </summary>
    Private Sub btnPcd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPcd.Click
        Try
            If txtMbl.Text <> "" And txtMbl.Text.Trim() <> "" Then
                For i As Integer = 0 To txtMbl.TextLength - 1
                    If (IsNumber(txtMbl.Text(i))) Then
                    Else
                        MsgBox("        Mobile No. Is Not Valid !")
                        txtMbl.Focus()
                        Me.BringToFront()
                        Exit Sub
                    End If
                Next

                Dim z As Integer
                If txtMbl.Text.IndexOf("0") = "0" Then
                    z = 11
                Else
                    z = 10
                End If

                If txtMbl.Text.Length = z Then
                    MsgBox("This Is A Demo Version, So Every Time You'll Get Same Results.", MsgBoxStyle.Information)
                    Call fun1()
                Else
                    Dim dsce As String
                    dsce = MsgBox("        Do You Want To Proceed?", MsgBoxStyle.YesNo, " Not A Valid Mobile Number !")
                    If dsce = vbYes Then
                        MsgBox("This Is A Demo Version, So Every Time You'll Get Same Results.", MsgBoxStyle.Information)
                        Call fun1()
                        Exit Sub
                    Else
                        txtMbl.Focus()
                        Me.BringToFront()
                        Exit Sub
                    End If
                End If
            Else
                MsgBox("        Mobile No. Must Be Required !")
                txtMbl.Focus()
                Me.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Me.BringToFront()
        End Try
    End Sub
    ''' <summary>
    ''' Copies the name, mobile number and date of birth onto Mdi and opens the next form as fun
    ''' does, but reads and writes no table. It is Public, so other forms can call it, and it has no
    ''' error handler of its own.
    ''' </summary>
    Public Sub fun1()
        If txtName.Text <> "" And txtName.Text.Trim <> "" Then
            Mdi.Text = "MIBENIA-3 Card Master ( Future Through 52 Playing Cards ) - [" + txtName.Text + "]"
        Else

        End If

        Mdi.Label2.Text = txtMbl.Text : Mdi.txtd.Text = txtDOB.Text : Mdi.Label11.Text = txtDOB.Text

        Mdi.Label3.Text = txtMbl.Text
        Mdi.Nme.Text = txtName.Text
        Mdi.Mbl.Text = txtMbl.Text
        ' Navigation follows the same rule as fun: Manual Feed opens MnulCrd2, a Label1 value of
        ' '1' to '12' picks a form, any other value opens sfl, and only the MnulCrd2 and sfl paths
        ' close this form.
        If ComboBox2.Text = "Manual Feed" Then
            MnulCrd2.Show()
            MnulCrd2.BringToFront()
            MnulCrd2.MdiParent = Mdi
            Me.Close()
        Else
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
                Dim fun As New sfl
                sfl.Show()
                sfl.MdiParent = Mdi
                sfl.BringToFront()
                Me.Close()
            End If
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Any selection other than English is treated as Hindi. The choice is shown on Mdi and
            ' saved to Lng row id=1, which the load handler reads on the next load.
            If ComboBox1.Text = "English" Then
                Mdi.Eng.Checked = True
                Mdi.Label10.Text = "English"
                Call executenonquery("Update Lng set Lang='English' where id=1")
            Else
                Mdi.Hin.Checked = True
                Mdi.Label10.Text = "Hindi"
                Call executenonquery("Update Lng set Lang='Hindi' where id=1")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' A choice of Manual Feed is switched back to Auto Shuffle at once, and the load handler
        ' also starts the box on Auto Shuffle. Setting the text back can raise this event again,
        ' and that second call does nothing.
        If ComboBox2.Text = "Manual Feed" Then
            ComboBox2.Text = "Auto Shuffle"
        End If
    End Sub
End Class
