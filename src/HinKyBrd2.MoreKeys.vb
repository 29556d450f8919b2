' Turns clicks on on-screen key buttons into text typed into ScsOtrQ.RichTextBox1, so the form
' works as a clickable keyboard for that box. Every handler except one moves focus to the box and
' then passes a string to SendKeys.Send, which types it at the caret as if it came from the
' keyboard. Most of these send the button's own caption; a few send a fixed string or the
' Backspace key instead. The remaining handler skips SendKeys, appends its caption straight to the
' box's Text and moves the caret to the end. Every handler catches any exception and shows only
' its message in a message box, so a failed key press never escapes the handler.
Partial Public Class HinKyBrd2
    Inherits System.Windows.Forms.Form

    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        Try
            ' Focus has to come first, because SendKeys delivers keystrokes to whichever control
            ' holds input focus, and right after a click that is the clicked button. Focus returns
            ' False rather than throwing when the box cannot take focus, for example when its form
            ' is not shown, and the keys then go elsewhere.
            ScsOtrQ.RichTextBox1.Focus()
            ' The caption goes through SendKeys syntax, not as literal text: +, ^, %, ~, braces,
            ' brackets and parentheses act as modifiers or key codes, so a caption containing them
            ' types something different or makes Send throw. Changing the button's Text in the
            ' designer changes what this key types.
            SendKeys.Send(Button128.Text)
        Catch ex As Exception
            ' Any failure, such as a caption SendKeys cannot parse, ends here with only the
            ' message shown; focus stays wherever the Focus call left it and nothing is retried.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button138.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button143.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Example: with "ab" in the box and the caret between a and b, a caption of "x" gives
            ' "axb"; if text is selected, the typed caption replaces the selection, just as a real
            ' key press would.
            SendKeys.Send(Button145.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button81.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Send returns without waiting for the keys to be processed; the box receives them
            ' through the message loop after this handler returns, so code added after this line
            ' would not yet see the typed text in the box.
            SendKeys.Send(Button85.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button93.Text)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button102.Text)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button111.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button120.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button129.Text)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button139.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button88.Text)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Each click queues its own keystrokes, so two quick clicks type the caption twice, in
            ' click order.
            SendKeys.Send(Button97.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button115.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button106.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button124.Text)

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button134.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button147.Text)

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button90.Text)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button149.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button149.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button142.Text)

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button99.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button108.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button117.Text)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' {BS} is the SendKeys code for Backspace, so this key ignores its caption and deletes
            ' the character before the caret, or the selected text if there is any, exactly as the
            ' physical key would.
            SendKeys.Send("{BS}")
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button136.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button148.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button150.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button150.Text)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button152.Click
        Try
            ' Unlike the other keys this bypasses SendKeys: the caption is concatenated onto the
            ' whole Text, so it always lands at the end whatever the caret position or selection,
            ' and SendKeys symbols in it are inserted literally. Example: box "ab", caption "c"
            ' gives "abc".
            ScsOtrQ.RichTextBox1.Text &= Button152.Text
            ScsOtrQ.RichTextBox1.Focus()
            ' Assigning Text leaves the caret at the start, so the caret is moved to the end with
            ' a zero-length selection; for "abc" that is position 3, where the next key will type.
            ScsOtrQ.RichTextBox1.Select(ScsOtrQ.RichTextBox1.Text.Length, 0)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        Try

            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button83.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button87.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button96.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        Try

            ScsOtrQ.RichTextBox1.Focus()
            ' Sends the fixed pair v then k and ignores the caption, so editing Button105's Text
            ' in the designer does not change what it types.
            SendKeys.Send("vk")

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button114.Text)

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button123.Text)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button127.Text)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button132.Text)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button109.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Types a comma followed by s; neither character is special to SendKeys, so both
            ' arrive as plain keys, and the caption plays no part.
            SendKeys.Send(",s")
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button91.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button144.Text)
        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Types a comma and then an uppercase W; SendKeys produces the capital itself, so the
            ' result does not depend on Caps Lock or on the caption.
            SendKeys.Send(",W")

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            SendKeys.Send(Button137.Text)

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button151.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' A literal capital S is sent instead of the caption; paired with the lowercase key
            ' below, the two buttons give both cases of the same letter.
            SendKeys.Send("S")

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' Lowercase counterpart of the key above: always sends s, whatever Button154's caption
            ' shows.
            SendKeys.Send("s")

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click
        Try
            ScsOtrQ.RichTextBox1.Focus()
            ' As with every caption key, a caption longer than one character is typed character by
            ' character in order, so a caption of "ab" types a and then b at the caret.
            SendKeys.Send(Button146.Text)

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub


End Class
