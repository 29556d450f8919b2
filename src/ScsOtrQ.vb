''' <summary>
''' The question box of Success Or Failure (Mdi's QOtr); in Hindi mode its "kb" link shows HinKyBrd2.
''' </summary>
Public Class ScsOtrQ
    Public Question As String

    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        Try
            ' Typed straight apostrophes are stored as ’.
            If e.KeyChar = "'" Then
                e.KeyChar = "’"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' ScsFlr answers Question when its ComboBox1 reads "Other".
            Me.Question = RichTextBox1.Text
            ' Question is assigned first, so it already holds the new text by the time ScsFlr's
            ' ComboBox1 reads "Other".
            ScsFlr.ComboBox1.Text = "Other"
            Me.Close()
            HinKyBrd2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ScsOtrQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Eng.Checked = True Then
                RichTextBox1.Font = New Font("Arial", 12.75, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                kb.Visible = False
            Else
                RichTextBox1.Font = New Font("FS Hindi", 15.4, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                kb.Visible = True
            End If
            ' Fixing both size limits at the loaded size keeps the box from being resized.
            Me.MaximumSize = Me.Size()
            Me.MinimumSize = Me.Size
            ' Each opening starts with an empty box, so an earlier question never shows again.
            RichTextBox1.Text = ""
            RichTextBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCncl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCncl.Click
        ' Cancel leaves Question and ScsFlr's ComboBox1 as they were.
        Me.Close()
        HinKyBrd2.Close()
    End Sub

    Private Sub kb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles kb.LinkClicked
        Try
            ' A click while the keyboard is already open does nothing.
            If HinKyBrd2.Visible = False Then
                ' The keyboard opens fully transparent, and Timer1 makes it visible a tick later.
                HinKyBrd2.Opacity = 0
                HinKyBrd2.Show(Me)
                Timer1.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' f counts Timer1 ticks and is never reset.
    ''' </summary>
    Dim f As Integer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' On the first opening, tick 1 raises f from 0 to 1 and keeps the keyboard hidden, and
            ' tick 2 reveals it. On any later opening f is already 1, so the first tick reveals
            ' it.
            If f = 1 Then
                Timer1.Enabled = False
                HinKyBrd2.Opacity = 100
            Else
                f = f + 1
                HinKyBrd2.Opacity = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
