Partial Public Class HinKyBrd2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents is what lets the Handles ButtonN.Click clauses below bind to these fields.
    ''' If code assigns another Button to one of them, VB detaches the handler from the old control
    ''' and attaches it to the new one, so a handler always follows whatever button its field holds
    ''' at that moment.
    ''' </summary>
    Friend WithEvents Button100 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button54's handler sends its caption untrimmed, so any space around this caption is typed
    ''' into the box as a space. The trimmed keys such as Button53 behave differently.
    ''' </summary>
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button53 is a trimmed key. Leading and trailing whitespace in its caption is dropped before
    ''' sending, so a caption of " x " types just x.
    ''' </summary>
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button11 takes the append path. Its caption reaches the box as literal text, none of its
    ''' characters are read as SendKeys codes, and it always lands at the end of the text rather
    ''' than at the caret.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button95's handler never reads this button's Text. Whatever the caption shows, a click types
    ''' the same two letters.
    ''' </summary>
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button52 sends its caption as keystrokes. A caption of several characters is typed one
    ''' character after another at the caret, so a caption "ab" inserts a and then b.
    ''' </summary>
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
    ''' <summary>
    ''' Button10, like Button11, appends its caption to the end of the box text instead of sending
    ''' keys. Editing this caption therefore changes the appended text directly, with no SendKeys
    ''' escaping involved.
    ''' </summary>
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
    ''' <summary>
    ''' Button49's caption is trimmed before sending, so spacing added to the caption for display
    ''' never reaches the box.
    ''' </summary>
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button80 appends its caption with +, which joins two Strings the same way &amp; does in the
    ''' other append handlers. A caption holding a SendKeys code character is therefore written into
    ''' the box literally.
    ''' </summary>
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button1's click appends a fixed tilde and never reads this button's caption. In SendKeys a
    ''' bare ~ stands for Enter, so appending is what lets it arrive in the box as a tilde.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Every key handler follows the same steps: focus the question box on ScsOtrQ, then send the
    ''' key's text as keystrokes. This inserts at the caret and replaces any selection, the same as
    ''' typing on a physical keyboard.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Every handler in this form has the same shape: one Try around the whole body and a Catch
        ' that only shows ex.Message. Errors are reported click by click and never rethrown to the
        ' caller.
        Try
            ' Focus must be set before sending. SendKeys types into whatever control holds the
            ' keyboard focus, and clicking this button has just given that focus to the button on
            ' this form.
            ScsOtrQ.RichTextBox1.Focus()
            ' SendKeys reads + ^ % ~ ( ) { } [ ] as modifier and control codes, not literal
            ' characters. A caption containing any of them must be escaped in braces, or it will
            ' send a different keystroke.
            SendKeys.Send(Button34.Text)
        Catch ex As Exception
            ' The error text alone is shown and the click is then abandoned, so a failed key types
            ' nothing and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Button36's caption is read when the click happens, not when the form loads. Changing
    ''' Button36.Text at run time changes what this key types from the next click on.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Same focus-then-send order as the other keys, and the same SendKeys escaping rules
            ' apply to this caption.
            SendKeys.Send(Button36.Text)
        Catch ex As Exception
            ' MsgBox is given ex.Message only, so the exception type and stack trace are not shown
            ' anywhere.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every SendKeys key has the same precondition: ScsOtrQ must be shown and its box able to take
    ''' focus. Otherwise Focus() returns False, the result is not checked here, and the keystrokes
    ''' go to whichever control does hold focus.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' SendKeys.Send returns once the keys have been handed to the active application.
            ' Unlike SendKeys.SendWait, it does not wait for the box to finish processing them.
            SendKeys.Send(Button38.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Worked example of escaping: a caption {+} types a plus sign, while a bare + would
            ' instead hold Shift for the following character.
            SendKeys.Send(Button40.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' A caption such as {ENTER} or {TAB} is read as that named key, not as the letters
            ' inside the braces, so it presses the key instead of typing text.
            SendKeys.Send(Button42.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' A caption with an unmatched brace has no valid SendKeys reading. SendKeys then
            ' throws an ArgumentException, and that exception's message is what the Catch shows.
            SendKeys.Send(Button44.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Repeat counts in braces are honoured too. A caption like {a 3} types three a
            ' characters, not the braces and digits.
            SendKeys.Send(Button46.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Parentheses after a modifier group keys. For example, +(ab) holds Shift over both a
            ' and b and types AB.
            SendKeys.Send(Button35.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' % in a caption means Alt. A caption %f would send Alt+F to the focused window rather
            ' than typing a percent sign and f.
            SendKeys.Send(Button37.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The fixed string goes through SendKeys exactly as a caption would, so the same code
    ''' characters and escaping rules apply to it.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' This sends a fixed two-character sequence instead of the button caption. Changing
            ' the caption in the designer does not change what gets typed.
            SendKeys.Send("y‘")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Same focus-then-send order as the other keys, and the same SendKeys escaping rules
            ' apply to this caption.
            SendKeys.Send(Button39.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' ^ in a caption means Ctrl. A caption ^a sends Ctrl+A to the box instead of typing
            ' the two characters.
            SendKeys.Send(Button78.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button43.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Keys sent this way pass through the box's normal keyboard handling, so its KeyDown
            ' and KeyPress events see them as if typed. The append keys only change Text, which
            ' raises TextChanged but no key events.
            SendKeys.Send(Button74.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Setting ReadOnly on the box stops keystrokes from this path from changing it. The
            ' append keys assign Text directly, and ReadOnly does not prevent that.
            SendKeys.Send(Button68.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button64.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Worked example of insertion at the caret: the box holds "ab" with the caret after a,
            ' and a caption c makes it "acb". An append key with the same caption would give
            ' "abc".
            SendKeys.Send(Button61.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button58.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Worked example of replacing a selection: the box holds "hello" with "ell" selected,
            ' and a caption x leaves "hxo" with the caret after x.
            SendKeys.Send(Button55.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button52.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Button71 shares the fixed-text shape with Button41 and Button95. All three send a literal
    ''' string and ignore their own captions.
    ''' </summary>
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' This sends a fixed two-character sequence instead of the button caption, so the
            ' caption and the typed text are set independently.
            SendKeys.Send("iz")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Same focus-then-send order as the other keys, and the same SendKeys escaping rules
            ' apply to this caption.
            SendKeys.Send(Button48.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button47.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button45.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button75.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Each click types the caption once more, with no memory of earlier clicks. Two clicks
            ' on a caption x give xx at the caret.
            SendKeys.Send(Button79.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        Try
            ' This key adds its caption directly instead of sending keystrokes. The caption always
            ' goes at the very end, whatever the caret position or selection. Reassigning the
            ' whole Text also rebuilds the box content as plain text, so any character formatting
            ' already in it is lost.
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text + Button80.Text
            ' Focus comes after the text change here because no keystrokes are sent. It only
            ' returns the cursor to the question box so typing can continue there.
            ScsOtrQ.RichTextBox1.Focus()
            ' Assigning Text moves the caret back to the start. Selecting a zero-length range at
            ' the end puts the caret after the appended text, so keys typed next from the other
            ' buttons continue from there.
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Nothing is read back from the box here. The handler only focuses it and sends keys,
            ' so its behaviour does not depend on what the box already holds.
            SendKeys.Send(Button86.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The fixed text nz is two plain letters, so SendKeys types them exactly as written.
    ''' </summary>
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' This sends a fixed two-character sequence instead of the button caption, so the
            ' caption and the typed text are set independently.
            SendKeys.Send("nz")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Upper-case letters in a caption are typed as upper case. SendKeys supplies the Shift
            ' itself, so the caption needs no + for them.
            SendKeys.Send(Button104.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Same focus-then-send order as the other keys, and the same SendKeys escaping rules
            ' apply to this caption.
            SendKeys.Send(Button113.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button122.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button131.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' A space inside an untrimmed caption is typed as a space. Only the handlers that call
            ' Trim drop outer whitespace.
            SendKeys.Send(Button82.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button89.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button98.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button107.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button116.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button125.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button135.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Same focus-then-send order as the other keys, and the same SendKeys escaping rules
            ' apply to this caption.
            SendKeys.Send(Button141.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button133.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button84.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button92.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
  
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button101.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button110.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Same focus-then-send order as the other keys, and the same SendKeys escaping rules
            ' apply to this caption.
            SendKeys.Send(Button119.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Load runs once, before the form is first shown. The size captured below is whatever size the
    ''' form has at that moment.
    ''' </summary>
    Private Sub HinKyBrd2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting the maximum and minimum to the current size stops the user from resizing the
            ' window.
            Me.MaximumSize = Me.Size
            ' Both bounds are needed. With only MaximumSize the window could still be shrunk, and
            ' with only MinimumSize it could be enlarged. For example, a 400 by 300 window gets
            ' both limits at 400 by 300.
            Me.MinimumSize = Me.Size
            ' Moves the window down by 181 pixels from where it opened; Manual keeps it from being
            ' centred again after Load.
            Me.StartPosition = FormStartPosition.Manual
            ' Only Y changes. A window that opened at (100, 200) ends at (100, 381), and X stays
            ' where it was.
            Me.Location = New Point(Me.Location.X, Me.Location.Y + 181)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The keys below do what HinKyBrd's keys of the same caption do, into ScsOtrQ.RichTextBox1. A
    ''' caption that SendKeys reads as a code (+ ^ % ~ ( ) { } [ ]) is appended to the text instead,
    ''' and a caption with a leading space sends the bare character.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Worked example: a box holding "ab" becomes "ab~". Sending the same character through
            ' SendKeys would press Enter instead.
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text & "~"
            ScsOtrQ.RichTextBox1.Focus()
            ' The length is read after the append. For "ab~" it is 3, which places the caret after
            ' the tilde.
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button2.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button3.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button5.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' Button6's caption is appended verbatim, spaces included. Unlike Button13, no Trim is
            ' applied here.
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text & Button6.Text
            ScsOtrQ.RichTextBox1.Focus()
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            ' The append keys Button6, Button7, Button10, Button11, Button59 and Button80 all copy
            ' their caption exactly as it stands.
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text & Button7.Text
            ScsOtrQ.RichTextBox1.Focus()
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button8.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button9.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text & Button10.Text
            ScsOtrQ.RichTextBox1.Focus()
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Try
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text & Button11.Text
            ScsOtrQ.RichTextBox1.Focus()
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button12.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            ' Trim runs before the append. A caption " x" adds just x, so a box holding "ab"
            ' becomes "abx" and the caret ends at 3.
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text & Button13.Text.Trim()
            ScsOtrQ.RichTextBox1.Focus()
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Trim runs before SendKeys sees the text, so a caption's leading space never reaches
            ' the box as a typed space.
            SendKeys.Send(Button14.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button15.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button16.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button17.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button18.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button19.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button20.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Sent keys follow the box's own settings. Whether a sent {TAB} inserts a tab
            ' character or moves focus depends on the box's AcceptsTab property, not on this
            ' handler.
            SendKeys.Send(Button21.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button22.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button23.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button24.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button25.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button26.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button27.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button28.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button29.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button30.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button31.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button32.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button33.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' String.Trim strips every leading and trailing whitespace character, tabs included. A
            ' caption " x" followed by a tab therefore sends just x.
            SendKeys.Send(Button49.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Button50 is trimmed as well, so only the caption's visible characters are typed.
            SendKeys.Send(Button50.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button51.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button53.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button54.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Button56 trims its caption before sending, the same as Button49, Button50, Button53,
            ' Button63, Button65, Button66 and Button70.
            SendKeys.Send(Button56.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button57.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Try
            ' Button59 uses the append path without Trim. Its caption's characters, including any
            ' SendKeys code character, appear literally at the end of the text.
            ScsOtrQ.RichTextBox1.Text = ScsOtrQ.RichTextBox1.Text & Button59.Text
            ScsOtrQ.RichTextBox1.Focus()
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button60.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button62.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Trimmed send key: the caption's outer spaces are removed first, and the remaining
            ' characters are then read with the usual SendKeys codes.
            SendKeys.Send(Button63.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button65.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button66.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button67.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button69.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Button70 trims before sending, so display padding on its caption does not change
            ' what is typed.
            SendKeys.Send(Button70.Text.Trim())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button72.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' A caption made only of plain characters works on any send key unchanged. One that
            ' contains SendKeys code characters has to be brace-escaped on a send key, or placed
            ' on an append key to be typed literally.
            SendKeys.Send(Button76.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
