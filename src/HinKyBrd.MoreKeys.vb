' Types into the RichTextBox1 of OtrQsn whenever a button of this on-screen key grid is clicked.
' Nearly every handler first moves focus to that box and then calls SendKeys.Send, so the
' keystrokes land at its caret rather than on the button just clicked. Most handlers send their
' own button's caption, while a few send a fixed string instead. One handler edits the Text
' property directly and then puts the caret at the end. Each handler wraps its work in a Try block
' and shows any exception's message in a message box, so a failure never escapes the click event.
Partial Public Class HinKyBrd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pattern shared by the caption-sending handlers. Focus must come before Send, because
    ''' SendKeys delivers keys to whatever control holds focus, and at click time that is this
    ''' button on this form. Send also treats +, ^, %, ~, braces, brackets and parentheses in the
    ''' caption as codes rather than literal characters. A caption made of those would therefore
    ''' type something else or throw, and that exception ends up in the message box below.
    ''' </summary>
    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        Try
            ' Focus moves to a control on another form. The keys that follow go to wherever the
            ' caret already sits in that box, inserting text there or replacing any current
            ' selection.
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button128.Text)
        Catch ex As Exception
            ' Catching Exception covers failures from both Focus and Send. The user sees only the
            ' message, the click simply ends, and no keystroke is retried.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same focus-then-send pattern as Button128. The caption is read at the moment of the click,
    ''' so changing Button138.Text at run time changes what gets typed.
    ''' </summary>
    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button138.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button143.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button145.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Send queues the keys and returns without waiting for them to be processed. They are handled
    ''' as messages are pumped, so the text appears in the box after this handler has finished
    ''' rather than during it.
    ''' </summary>
    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button81.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button85.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button93.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button102.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button111.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button120.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button129.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button139.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button88.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button97.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button115.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button106.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each handler is bound to its button by the Handles clause, which names the button field
    ''' directly. Renaming a button therefore also requires updating the matching Handles clause, or
    ''' the project will not compile.
    ''' </summary>
    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button124.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button134.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button147.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button90.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Focus is left in the box after the click. Anything typed on the physical keyboard next
    ''' continues at the same caret, mixing with the on-screen keys.
    ''' </summary>
    Private Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button149.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button149.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button142.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button99.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button108.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button117.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the Backspace key instead of the caption, since {BS} is the SendKeys code for
    ''' Backspace. It deletes the character before the caret, or the selection if there is one, and
    ''' does nothing in an empty box.
    ''' </summary>
    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send("{BS}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button136.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button148.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button150.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button150.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The only handler that edits Text instead of sending keys. Its caption therefore reaches the
    ''' box verbatim, with no SendKeys code interpretation, and always at the end of the text
    ''' whatever the caret position. For example, with "ab" in the box and the caret after "a", a
    ''' caption of "c" yields "abc", not "acb".
    ''' </summary>
    Private Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button152.Click
        Try
            ' Assigning Text replaces the whole contents with the old text plus the caption. Any
            ' selection made before the click is not replaced by the caption, and it does not
            ' survive as a selection.
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button152.Text
            OtrQsn.RichTextBox1.Focus()
            ' Places a zero-length selection at the end of the new text, so keys sent afterwards
            ' by the other handlers continue from there. In the example above, the caret goes to
            ' index 3.
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button83.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button87.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button96.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the fixed string "vk" and ignores the caption. What the button shows and what it types
    ''' can differ, so editing Button105.Text does not change its output.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send("vk")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button114.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button123.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button127.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button132.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button109.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Another fixed string that ignores the caption. The comma and the letter go out as two plain
    ''' keystrokes, because neither character is a SendKeys code.
    ''' </summary>
    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(",s")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button91.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button144.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A fixed two-character string like Button100, but with an upper-case letter. SendKeys keeps
    ''' the case exactly as written in the literal.
    ''' </summary>
    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(",W")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button137.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends an upper-case S, while Button154 sends a lower-case s. These two handlers differ only
    ''' by case, so swapping the two literals swaps the letters the two buttons type.
    ''' </summary>
    Private Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button151.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send("S")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send("s")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The last caption-sending handler, following the same focus, send and report sequence as the
    ''' others. Any change to that sequence has to be repeated in each caption-sending handler of
    ''' this class.
    ''' </summary>
    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button146.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
