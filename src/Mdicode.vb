' Handles two events of the Mdi form: a change of the Hin option and a click on the About Us menu
' item. When Hin changes, the handler gives the toolbar combo box and the twelve q controls the FS
' Hindi font. If Hin is checked, it then fills each q control from table QuesH by ID, refills
' CardShuffle's combo box with the same twelve questions, and reloads the toolbar combo from
' RltnshpH. Both handlers catch any exception and show its message in a message box instead of
' letting it propagate.
Partial Public Class Mdi
    Inherits System.Windows.Forms.Form

    Private Sub Hin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hin.CheckedChanged
        Try
            ' The fonts are applied whether Hin was just checked or unchecked; only the text
            ' loading below depends on Checked.
            ToolStripComboBox1.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q1.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q2.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q3.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q4.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q5.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q6.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q7.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q8.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q9.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q10.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q11.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            q12.Font = New Font("FS Hindi", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
            ' When Hin is unchecked, the q controls keep their current text and only their font
            ' changes.
            If Hin.Checked = True Then
                executereader("Select * from QuesH where ID=1")
                ' Each MyReader.Read follows an executereader call, so the code relies on that
                ' call leaving MyReader on the new query's results. If no row has that ID, the q
                ' control keeps its previous text.
                If MyReader.Read Then
                    q1.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=2")
                If MyReader.Read Then
                    q2.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=3")
                If MyReader.Read Then
                    q3.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=4")
                If MyReader.Read Then
                    q4.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=5")
                If MyReader.Read Then
                    q5.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=6")
                If MyReader.Read Then
                    q6.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=7")
                If MyReader.Read Then
                    q7.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=8")
                If MyReader.Read Then
                    q8.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=9")
                If MyReader.Read Then
                    q9.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=10")
                If MyReader.Read Then
                    q10.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=11")
                If MyReader.Read Then
                    q11.Text = MyReader.Item("Q")
                End If
                executereader("Select * from QuesH where ID=12")
                If MyReader.Read Then
                    q12.Text = MyReader.Item("Q")
                End If
                ' The combo is cleared before entry_combo runs so the new questions replace the
                ' old items rather than being added after them.
                CardShuffle.ComboBox1.Items.Clear()
                ' ID<13 selects IDs 1 through 12, and ordering by ID puts the combo entries in the
                ' same order as q1 to q12.
                entry_combo("Select Q from QuesH where ID<13 order by ID", CardShuffle.ComboBox1)
                ' CardShuffle's question label uses bold at 12 points, while its RichTextBox uses
                ' regular at 12.7 points.
                CardShuffle.Qsn.Font = New Font("FS Hindi", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
                CardShuffle.RichTextBox1.Font = New Font("FS Hindi", 12.7, FontStyle.Regular, GraphicsUnit.Point, 0)
                ToolStripComboBox1.Items.Clear()
                entry_toolcombo("Select RltnWth from RltnshpH order by RltnWth ", ToolStripComboBox1)
            End If

        Catch ex As Exception
            ' Any failure in a font change, query or combo fill stops the remaining steps, and the
            ' error text is shown instead.
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub AboutUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUsToolStripMenuItem.Click
        Try
            ' ShowDialog blocks this handler until the About Us window is closed.
            AboutUs.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
