''' <summary>
''' Collects a free-text question and hands it to another form according to the mode in
''' Mdi.Label1.Text. Mode "3" keeps the text in Question and selects "Other" on YesNo. Mode "10"
''' writes it to FQ, copies the MDI combo choice into Rltn and sets ok to "1". Loading picks an
''' English or Hindi font and shows the keyboard link only for Hindi. The link opens HinKyBrd
''' hidden, and Timer1 reveals it.
''' </summary>
Public Class OtrQsn
    Public Question As String

    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        Try
            ' Straight apostrophes are turned into a typographic right quote as they are typed, so
            ' the stored text never holds the ' character.
            If e.KeyChar = "'" Then
                e.KeyChar = "’"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try


            ' Any other mode value skips both branches, so the typed text is dropped but both
            ' forms still close.
            If Mdi.Label1.Text = "3" Then

                Me.Question = RichTextBox1.Text
                YesNo.ComboBox1.Text = "Other"

            ElseIf Mdi.Label1.Text = "10" Then
                FQ = RichTextBox1.Text
                Rltn.ComboBox1.Text = Mdi.ToolStripComboBox1.Text
                ok = "1"


            End If

            Me.Close()
            HinKyBrd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

  
    Private Sub OtrQsn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try


            If Mdi.Eng.Checked = True Then
                RichTextBox1.Font = New Font("Arial", 12.75, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

                kb.Visible = False
            Else
                RichTextBox1.Font = New Font("FS Hindi", 15.4, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                kb.Visible = True


            End If

            Me.MaximumSize = Me.Size()
            Me.MinimumSize = Me.Size
            RichTextBox1.Text = ""
            RichTextBox1.Focus()

            ' ok stays "1" once a mode-10 question has been accepted, so later openings in that
            ' mode show the box with OK disabled.
            If Mdi.Label1.Text = "10" And ok = "1" Then

                btnOk.Enabled = False
            Else
                btnOk.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCncl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCncl.Click
        Me.Close()
        HinKyBrd.Close()
    End Sub

    Private Sub kb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles kb.LinkClicked
        Try
            If HinKyBrd.Visible = False Then
                HinKyBrd.Opacity = 0
                HinKyBrd.Show(Me)
                Timer1.Enabled = True
                

            End If

        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    Dim f As Integer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            ' f keeps its value across openings. The first opening waits an extra tick at zero
            ' opacity, while later ones find f already 1 and reveal the keyboard on their first
            ' tick.
            If f = 1 Then


                Timer1.Enabled = False
                HinKyBrd.Opacity = 100


            Else
                f = f + 1
                HinKyBrd.Opacity = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
