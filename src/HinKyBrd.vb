Partial Public Class HinKyBrd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each button is declared WithEvents so the Handles clause on its Click sub below can bind to
    ''' it. Renaming or removing one of these fields breaks the matching Handles clause at compile
    ''' time.
    ''' </summary>
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Runs once, when the form is first loaded. The size it locks in is whatever Size the form has
    ''' at that moment, so a change to the designed size carries over without touching this code.
    ''' </summary>
    Private Sub HinKyBrd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting the maximum and minimum to the current size stops the user from resizing the
            ' window.
            Me.MaximumSize = Me.Size
            ' Both limits are needed. With only MaximumSize the window could still shrink, and
            ' with only MinimumSize it could still grow.
            Me.MinimumSize = Me.Size
            ' Moves the window down by 181 pixels from where it opened; Manual keeps it from being
            ' centred again after Load.
            Me.StartPosition = FormStartPosition.Manual
            ' Only Y changes, so a form that opened at (300, 200) ends at (300, 381).
            Me.Location = New Point(Me.Location.X, Me.Location.Y + 181)
        Catch ex As Exception
            ' A failure in any of these steps only shows its message. The form still opens and
            ' keeps whichever steps ran before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The key handlers below take one of two routes into OtrQsn's RichTextBox1. Some append text
    ''' to the end of Text and then move the caret there; the others focus the box and type their
    ''' caption as keystrokes with SendKeys. Button1 takes the append route with a fixed "~" instead
    ''' of its caption.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' SendKeys reads "~" as Enter, so this key appends the character to the text directly
            ' instead of sending it.
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & "~"
            ' Focus comes before Select so the box holds the caret, and the user's next typing
            ' continues after the new character.
            OtrQsn.RichTextBox1.Focus()
            ' Text.Length is read after the append, so "ab" before the click becomes "ab~" and the
            ' caret lands at index 3.
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            ' If the append has already run and a later step fails, the character stays in the
            ' text and only the message is shown.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keystrokes sent this way land at the caret and replace any text selected in the box. The
    ''' append route always adds at the end, whatever the caret position or selection.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' SendKeys goes to whichever control has focus, so the Focus call must come first.
            ' Captions holding SendKeys special characters (+ ^ % ~ ( ) { } [ ]) need the
            ' direct-append route used by Button1.
            SendKeys.Send(Button2.Text)
        Catch ex As Exception
            ' SendKeys raises an exception for a caption it cannot parse, such as one with an
            ' unmatched brace. In that case the message is shown and no keys are typed.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The result of Focus is not checked. If the box cannot take focus, the keys go to
            ' whichever control has focus instead.
            SendKeys.Send(Button3.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' SendKeys.Send returns without waiting for the keys to be processed. They reach the box as
    ''' ordinary input after this handler finishes, so the box handles them as it would typed keys.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button5.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' Unlike the SendKeys keys, this always adds at the end of the text, not at the caret,
            ' and rewrites the whole Text.
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button6.Text
            OtrQsn.RichTextBox1.Focus()
            ' Replacing Text moves the caret, so this puts it back at the end, after the new
            ' character, with nothing selected.
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            ' SendKeys reads this caption as a key code, so it is appended directly, as
            ' Button1 appends "~".
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button7.Text
            OtrQsn.RichTextBox1.Focus()
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler sends the caption untrimmed, so any spaces around it are typed too. Button14
    ''' trims its caption first.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button8.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button9.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the append route, like Button6. The caption is appended as it stands, untrimmed, so
    ''' unlike Button13 any surrounding spaces become part of the text.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button10.Text
            OtrQsn.RichTextBox1.Focus()
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Text is replaced as a whole, so any selection the user made in the box before the click is
    ''' dropped, and the caret ends after the last character.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Try
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button11.Text
            OtrQsn.RichTextBox1.Focus()
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With SendKeys the caret stays wherever the user left it in the box, so repeated clicks
    ''' insert characters one after another at that point.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button12.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Trim strips leading and trailing whitespace, so a caption " a " appends just "a". A caption
    ''' made only of spaces appends nothing, yet the caret still moves to the end.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button13.Text.Trim()
            OtrQsn.RichTextBox1.Focus()
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Trim also drops trailing whitespace, so a caption made only of spaces leaves an empty string
    ''' to send.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The caption's leading space is not sent, only the character, as Button103
            ' sends "q".
            SendKeys.Send(Button14.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button15.Text)
        Catch ex As Exception
            ' Only the message is shown. This form stays open and the next click runs as usual.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Each click sends the caption once, because Click fires once per press and release.
            SendKeys.Send(Button16.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A caption of several plain characters is sent as a sequence, typed in order at the
            ' caret.
            SendKeys.Send(Button17.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' After this handler the box holds focus, not this form's button. Pressing Enter or
            ' Space next therefore acts on the box instead of clicking the button again.
            SendKeys.Send(Button18.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button19.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button20.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The caption is read at click time, so changing the button's Text at run time changes
            ' what it types.
            SendKeys.Send(Button21.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button22.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Nothing is stored between clicks. Each handler depends only on its own caption and
            ' on the box's current caret and focus.
            SendKeys.Send(Button23.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button24.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Sent keys go through the box's normal input handling, so a ReadOnly box takes focus
            ' but its text stays the same. The append route assigns Text directly and is not
            ' blocked that way.
            SendKeys.Send(Button25.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button26.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The handlers share no state, so clicks in any order simply add their characters to
            ' the box.
            SendKeys.Send(Button27.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button28.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' If the box has been closed or disposed, Focus or SendKeys fails. The Catch then
            ' shows the message instead of letting it end the application.
            SendKeys.Send(Button29.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button30.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The box is not given any selection here, so text the user had selected in the box
            ' before the click is replaced by the sent caption.
            SendKeys.Send(Button31.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button32.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Like every SendKeys handler in this form, this one returns nothing. The only effect
            ' of the click is the change to the box's text at its caret.
            SendKeys.Send(Button33.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
