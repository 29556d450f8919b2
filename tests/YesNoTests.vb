''' <summary>
''' File > Yes Or No, its questions from the Questions menu and OtrQsn, and the Hindi keyboard that
''' types into OtrQsn.
''' </summary>
Public Class YesNoTests
    Inherits ProgramTest

    ''' <summary>
    ''' Enters a client, opens File > Yes Or No and clicks the deck.
    ''' </summary>
    Private Shared Function ShuffledYesNo(Optional ByVal language As String = "English") As YesNo
        ' Each helper starts a fresh client, so every test starts with empty Prnt and SaveYsNo
        ' tables.
        StartWithClient(language)
        MyProject.Forms.Mdi.YesOrNoToolStripMenuItem.PerformClick()
        ' The deck must be clicked before a question is asked; it unlocks the Questions menu and
        ' sets Label5 to Yes.
        MyProject.Forms.YesNo.Button1_Click(MyProject.Forms.YesNo.PAries, EventArgs.Empty)
        Return MyProject.Forms.YesNo
    End Function

    ''' <summary>
    ''' Questions > "Question With Answer As Yes Or No": types the question in OtrQsn and presses Ok.
    ''' </summary>
    Private Shared Sub Ask(ByVal question As String)
        ' y13 is the Questions menu item that opens OtrQsn for a typed question.
        Answering(Sub() MyProject.Forms.Mdi.y13.PerformClick(),
                  Sub(dialog)
                      Dim box As OtrQsn = dialog
                      box.RichTextBox1.Text = question
                      box.btnOk.PerformClick()
                  End Sub)
    End Sub

    <Fact>
    Public Sub YesOrNoAnswersTypedQuestion()
        Dim screen As YesNo = ShuffledYesNo()
        Dim main As Mdi = MyProject.Forms.Mdi
        Assert.True(main.QuestionsToolStripMenuItem2.Available)
        Assert.Equal("Yes", main.Label5.Text)

        Ask("Will it rain today?")

        Assert.Equal("Will it rain today?", screen.Qsn.Text)
        ' A typed question reads the fixed card 42; the answer is CardValue's YsNo text for that
        ' card.
        Assert.Equal(Scalar("Select YsNo from CardValue where CardNo=42"), screen.RichTextBox1.Text)
        Assert.Same(screen.P42, screen.Panel2.Controls(0))
        Assert.Equal(screen.RichTextBox1.Text, Scalar("Select Ans from Prnt where Qsn='Will it rain today?' and Nme='RAM'"))
        ' SaveYsNo stores the card's CardVlu, not its number.
        Assert.Equal(Scalar("Select CardVlu from CardValue where CardNo=42"), Scalar("Select Card from SaveYsNo where Q='Will it rain today?'"))
        ' Asking a typed question marks the Other row of Ques.
        Assert.Equal(1L, Scalar("Select Stts1 from Ques where Q1='Other'"))
    End Sub

    <Fact>
    Public Sub CancelledQuestionChangesNothing()
        Dim screen As YesNo = ShuffledYesNo()
        Answering(Sub() MyProject.Forms.Mdi.y13.PerformClick(),
                  Sub(dialog)
                      Dim box As OtrQsn = dialog
                      box.RichTextBox1.Text = "Will it rain today?"
                      ' Cancel leaves the question label hidden and the answer empty, and writes
                      ' no Prnt or SaveYsNo row.
                      box.btnCncl.PerformClick()
                  End Sub)
        Assert.False(screen.Qsn.Visible)
        Assert.Equal("", screen.RichTextBox1.Text)
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(0L, Scalar("Select count(*) from SaveYsNo"))
    End Sub

    <Fact>
    Public Sub EveryTypedQuestionIsAnsweredAndListedOnesKeepTheirText()
        Dim screen As YesNo = ShuffledYesNo()
        Ask("Will it rain today?")
        Ask("Will I pass?")
        Assert.Equal("Will I pass?", screen.Qsn.Text)
        ' The second typed question reads the next fixed card, 21.
        Assert.Equal(Scalar("Select YsNo from CardValue where CardNo=21"), screen.RichTextBox1.Text)
        ' The listed question, as Mdi's y1 sets it.
        screen.ComboBox1.Text = MyProject.Forms.Mdi.y1.Text
        Assert.Equal(MyProject.Forms.Mdi.y1.Text, screen.Qsn.Text)
        ' Three different questions give three Prnt rows, and only the two typed ones are saved in
        ' SaveYsNo.
        Assert.Equal(3L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(2L, Scalar("Select count(*) from SaveYsNo where Q in ('Will it rain today?','Will I pass?')"))
    End Sub

    <Fact>
    Public Sub HindiKeyboardTypesIntoQuestionBox()
        Dim screen As YesNo = ShuffledYesNo("Hindi")
        Dim keyboard As HinKyBrd = Nothing
        Dim typed As String = Nothing
        Answering(Sub() MyProject.Forms.Mdi.y13.PerformClick(),
                  Sub(dialog)
                      Dim box As OtrQsn = dialog
                      ' The kb link opens the HinKyBrd keyboard beside the dialog.
                      ClickLink(box.kb)
                      keyboard = MyProject.Forms.HinKyBrd
                      ' These keys type with SendKeys, which reaches the box only while the window
                      ' has input focus.
                      GiveInputFocus(box)
                      keyboard.Button38.PerformClick()
                      keyboard.Button8.PerformClick()
                      ' The typed text is not there when PerformClick returns, so the test waits
                      ' until both characters arrive.
                      WaitFor(Function() box.RichTextBox1.Text.Length = 2)
                      typed = box.RichTextBox1.Text
                      box.btnOk.PerformClick()
                  End Sub)
        Assert.Equal(keyboard.Button38.Text & keyboard.Button8.Text, typed)
        Assert.Equal(typed, screen.Qsn.Text)
        Assert.Equal(Scalar("Select YsNo from CardValueH where CardNo=42"), screen.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub HindiKeyboardLoadFixesItsSizeAndOpensBelowCentre()
        ShuffledYesNo("Hindi")
        Dim keyboard As HinKyBrd = Nothing
        Answering(Sub() MyProject.Forms.Mdi.y13.PerformClick(),
                  Sub(dialog)
                      ClickLink(CType(dialog, OtrQsn).kb)
                      keyboard = MyProject.Forms.HinKyBrd
                      CType(dialog, OtrQsn).btnCncl.PerformClick()
                  End Sub)
        ' Loading the keyboard sets MaximumSize to its own size. Top is the vertical centre moved
        ' 181 pixels down, so with a working area 1040 high and a keyboard 300 high, Top is 740 \
        ' 2 + 181 = 551.
        Assert.Equal(keyboard.Size, keyboard.MaximumSize)
        Assert.Equal((Screen.PrimaryScreen.WorkingArea.Height - keyboard.Height) \ 2 + 181, keyboard.Top)
    End Sub

    <Fact>
    Public Sub CodeCharacterKeyAppendsItsCaption()
        ShuffledYesNo("Hindi")
        Dim keyboard As HinKyBrd = Nothing
        Dim typed As String = Nothing
        Answering(Sub() MyProject.Forms.Mdi.y13.PerformClick(),
                  Sub(dialog)
                      Dim box As OtrQsn = dialog
                      ClickLink(box.kb)
                      keyboard = MyProject.Forms.HinKyBrd
                      box.RichTextBox1.Text = "ab"
                      ' Button7 appends its caption straight to the box's text, so no focus or
                      ' wait is needed and "ab" stays in front.
                      keyboard.Button7.PerformClick()
                      typed = box.RichTextBox1.Text
                      box.btnCncl.PerformClick()
                  End Sub)
        Assert.Equal("ab" & keyboard.Button7.Text, typed)
    End Sub

    <Fact>
    Public Sub LeadingSpaceKeysTypeOnlyTheCharacter()
        ShuffledYesNo("Hindi")
        Dim keyboard As HinKyBrd = Nothing
        Dim typed As String = Nothing
        Answering(Sub() MyProject.Forms.Mdi.y13.PerformClick(),
                  Sub(dialog)
                      Dim box As OtrQsn = dialog
                      ClickLink(box.kb)
                      keyboard = MyProject.Forms.HinKyBrd
                      GiveInputFocus(box)
                      ' Button50 types through SendKeys, so focus and a wait are needed; Button13
                      ' appends directly and needs neither.
                      keyboard.Button50.PerformClick()
                      WaitFor(Function() box.RichTextBox1.Text <> "")
                      keyboard.Button13.PerformClick()
                      typed = box.RichTextBox1.Text
                      box.btnCncl.PerformClick()
                  End Sub)
        ' Both captions begin with a space, and each key types its caption without that space.
        Assert.Equal(keyboard.Button50.Text.Substring(1) & keyboard.Button13.Text.Substring(1), typed)
    End Sub
End Class
