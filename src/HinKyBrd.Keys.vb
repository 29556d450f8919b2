Partial Public Class HinKyBrd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key on this form repeats the same pattern: move focus to the question text box, then
    ''' send the button's caption as keystrokes. A new key needs its own handler with a Handles
    ''' clause for its button.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' The whole focus-and-send step sits inside Try, so a failure in either call is caught
        ' here.
        Try
            ' SendKeys delivers keystrokes to whichever control holds focus when they are
            ' processed, so this focus move must come before Send. Without it, the keystrokes
            ' would go to the control that was clicked on this form.
            OtrQsn.RichTextBox1.Focus()
            ' SendKeys reads +, ^, %, ~, braces, brackets and parentheses as key codes, so a
            ' caption containing them is not typed literally. An unbalanced brace raises an
            ' exception, which the Catch below reports. Send returns without waiting for the
            ' keystrokes to be processed.
            SendKeys.Send(Button34.Text)
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so a failing key press does not stop
            ' the keyboard form. The same handling applies to every key.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Button36 sends its caption exactly as the designer holds it, spaces included; only the
    ''' handlers that call Trim drop whitespace around a caption.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The caption is read at the moment of the click, so changing Button36.Text while the
            ' form runs changes what this key types from the next click on.
            SendKeys.Send(Button36.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The Handles clause names a designer field, so deleting a key button without also deleting
    ''' its handler stops the class from compiling.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A caption of several characters is typed one character after another: a caption "ab"
            ' puts a and then b into the text box at the caret.
            SendKeys.Send(Button38.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every handler in this file targets OtrQsn.RichTextBox1 through the form's default instance,
    ''' so moving the keyboard to another text box means changing that reference in each handler.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Try
            ' Focus returns a Boolean that is not checked; if the text box cannot take focus, Send
            ' still runs and the keys reach whichever control holds focus.
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button40.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keys sent this way type at the caret and replace any selection: with "abc" and the caret
    ''' after "a", a caption "x" gives "axbc". The append keys Button59 and Button80 add to the end
    ''' instead.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A caption "~" would reach the text box as Enter rather than a tilde; written as
            ' "{~}" it types the tilde itself.
            SendKeys.Send(Button42.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A button caption holding "&amp;" shows the next character underlined as a mnemonic, but
    ''' SendKeys does not treat "&amp;" as special, so the ampersand itself is typed: a caption
    ''' "&amp;k" sends "&amp;k".
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A leading "+" holds Shift for the next character, so a caption "+a" types "A" and
            ' not a plus sign.
            SendKeys.Send(Button44.Text)
        Catch ex As Exception
            ' MsgBox is modal, so after an error the user must close the message before pressing
            ' another key on this form.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A leading "^" sends the next character with Ctrl, so a caption "^a" would reach the
            ' text box as Ctrl+A instead of two characters.
            SendKeys.Send(Button46.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A "%" in a caption is sent as the Alt modifier on the character after it, so that
            ' character is not typed as text.
            SendKeys.Send(Button35.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Space or Enter while this button has focus on the keyboard form raises Click too,
    ''' and the same caption is sent.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Send is called on the UI thread from a click handler, where the application's
            ' message loop is running, which SendKeys.Send needs.
            SendKeys.Send(Button37.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Button41, Button71 and Button95 are the only keys whose output is written in code; every
    ''' other key takes what it types from its button's caption.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' This key sends a fixed sequence rather than its caption, so editing the button's
            ' Text does not change what it types. The sequence still passes through SendKeys
            ' parsing like any other key.
            SendKeys.Send("y‘")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' If OtrQsn has been closed, its default-instance reference yields a new form that is
            ' not shown, so its text box cannot take focus and the keys go elsewhere.
            SendKeys.Send(Button39.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' As for any caption key, a space inside the caption is typed as a space, since
            ' SendKeys treats only the listed symbols as codes.
            SendKeys.Send(Button78.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The keys are not ordered by button number in this file; each is found by its handler
            ' name, which matches the button in its Handles clause.
            SendKeys.Send(Button43.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A caption left empty in the designer sends an empty string, and nothing new appears
            ' in the text box.
            SendKeys.Send(Button74.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button68.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Because focus moves back to the question box before each Send, a key press never
            ' types into the keyboard form itself, even though the click made that form active.
            SendKeys.Send(Button64.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button61.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A caption of "(" or "[" alone is read by SendKeys as a grouping symbol and not
            ' typed; it must be written in braces, as "{(}", to appear in the text.
            SendKeys.Send(Button58.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button55.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The same Try and MsgBox pattern guards this key, so a caption error here leaves the
            ' other keys working.
            SendKeys.Send(Button52.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Button71 reaches SendKeys with the same string on every click, whatever its caption shows.
    ''' </summary>
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' This key types a fixed two-character sequence rather than its caption, so the
            ' sequence and the caption must be kept in step by hand.
            SendKeys.Send("iz")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button48.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Keys typed through SendKeys go through the text box's normal key handling, so any
            ' key event handlers on OtrQsn.RichTextBox1 see them as if typed.
            SendKeys.Send(Button47.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button45.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Button49 trims its caption before sending, so a caption padded as " k " types only "k". The
    ''' trimming keys are Button49, Button50, Button53, Button56, Button63, Button65, Button66 and
    ''' Button70.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Trim removes whitespace only at the two ends: the space in a caption "k a" is still
            ' typed, and braces or other SendKeys codes pass through unchanged.
            SendKeys.Send(Button49.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Trim runs before SendKeys parses the string, so a caption " {" becomes "{" and still
            ' raises the brace error reported by the Catch.
            SendKeys.Send(Button50.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Button51 does not trim, unlike its neighbours Button50 and Button53, so any space
            ' around its caption is typed.
            SendKeys.Send(Button51.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' With surrounding spaces removed, a caption that held only spaces sends an empty
            ' string.
            SendKeys.Send(Button53.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button54.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Trimming here means a designer caption widened with spaces for layout still types
            ' just its visible characters.
            SendKeys.Send(Button56.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button57.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Button59 skips SendKeys and, like Button80 further down, adds its caption to the end of the
    ''' text rather than at the caret.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Try
            ' Assigning Text replaces the whole content with the joined string: for "ab" and a
            ' caption "c" the box holds "abc", whatever the caret or selection was.
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button59.Text
            OtrQsn.RichTextBox1.Focus()
            ' The caret then lands at index 3 for "abc" with nothing selected, so a key sent next
            ' through SendKeys continues after the new character.
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' After Button59 or Button80 has moved the caret to the end, this key types there too,
            ' since SendKeys follows the caret.
            SendKeys.Send(Button60.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button62.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Trimmed like Button49: " x " types "x".
            SendKeys.Send(Button63.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button65.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Trimmed before sending, so layout spaces in the caption are never typed.
            SendKeys.Send(Button66.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Untrimmed: a trailing space in this caption would be typed after its characters.
            SendKeys.Send(Button67.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button69.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Button70 is the last trimming key in the file; the caption keys after it send their
            ' text as it stands.
            SendKeys.Send(Button70.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The caption goes through SendKeys parsing, so its special symbols need braces to be
            ' typed literally.
            SendKeys.Send(Button72.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button76.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Each click sends the caption once; holding the mouse button down does not repeat it.
            SendKeys.Send(Button75.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' If an exception is raised, the message box shows it and the text box keeps whatever
            ' was typed before the failure.
            SendKeys.Send(Button79.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        Try
            ' Unlike the other keys, this one skips SendKeys: the button text is joined onto the
            ' end of the existing text, wherever the caret was. Its caption is inserted literally,
            ' even if it holds characters that SendKeys would read as key codes.
            OtrQsn.RichTextBox1.Text = OtrQsn.RichTextBox1.Text & Button80.Text
            ' Focus comes after the text is assigned, so the text box holds its new content before
            ' the caret is placed at its end.
            OtrQsn.RichTextBox1.Focus()
            ' Select with the full length and a width of zero puts the caret after the last
            ' character with nothing selected, so the next key press continues at the end. For
            ' example, for the text "ab" the caret goes to index 2.
            OtrQsn.RichTextBox1.Select(OtrQsn.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button86.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        Try
            ' Button95 sends the same two characters on every click, whatever its caption shows.
            OtrQsn.RichTextBox1.Focus()
            ' This key types a fixed sequence rather than its caption, so renaming the button
            ' leaves its output unchanged.
            SendKeys.Send("nz")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Button104, Button113, Button122 and Button131 follow the caption pattern with no
            ' trimming.
            SendKeys.Send(Button104.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button113.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The keys are sent to the control that holds focus when they are processed, so focus
            ' moving away before then sends them elsewhere.
            SendKeys.Send(Button122.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button131.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Button82 and the keys after it use the caption pattern; their output is edited in
            ' the designer, not here.
            SendKeys.Send(Button82.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button89.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Changing this caption to include "+", "^" or "%" turns those characters into
            ' modifiers rather than text.
            SendKeys.Send(Button98.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button107.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Untrimmed caption key: what the designer shows, spaces included, is typed at the
            ' caret.
            SendKeys.Send(Button116.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button125.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The caret position in the question box decides where this key's text goes, and any
            ' selected text is replaced.
            SendKeys.Send(Button135.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button141.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' The caption is read from the button each time, so it is never cached between clicks.
            SendKeys.Send(Button133.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button84.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' This key types at the caret, unlike the append keys Button59 and Button80.
            SendKeys.Send(Button92.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            SendKeys.Send(Button101.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' A failure in Focus or Send is caught here and reported, like every key in the file.
            SendKeys.Send(Button110.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        Try
            OtrQsn.RichTextBox1.Focus()
            ' Send runs only after focus has moved to OtrQsn.RichTextBox1, so this key's caption
            ' is typed into the question box.
            SendKeys.Send(Button119.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
