''' <summary>
''' Drives the Know Your Future screen. Shuffled enters a client in the chosen language, opens the
''' screen from the main menu and calls its deck handler. Each test then clicks the main window's
''' question items or the screen's link, and checks the question and answer shown, the card picture
''' in front in Panel2, and the rows left in Prnt, SaveQA and the question tables. The expected Ids
''' and counts start from the empty tables that ProgramTest sets up for each test.
''' </summary>
Public Class FutureTests
    Inherits ProgramTest

    ''' <summary>
    ''' Starts with a client in the language, opens File > Know Your Future and clicks the deck.
    ''' </summary>
    Private Shared Function Shuffled(Optional ByVal language As String = "English") As CardShuffle
        StartWithClient(language)
        MyProject.Forms.Mdi.CarToolStripMenuItem.PerformClick()
        Dim screen As CardShuffle = MyProject.Forms.CardShuffle
        ' The handler is called directly, with PAries as the sender, instead of through a mouse
        ' click.
        screen.Button1_Click(screen.PAries, EventArgs.Empty)
        Return screen
    End Function

    <Fact>
    Public Sub ShuffleThenQuestionShowsCardAndAnswer()
        Dim screen As CardShuffle = Shuffled()
        Dim main As Mdi = MyProject.Forms.Mdi
        Assert.True(screen.Visible)
        Assert.Equal("1", main.Label9.Text)
        Assert.True(main.QuestionsToolStripMenuItem.Visible)
        main.q1.PerformClick()
        Assert.Equal(main.q1.Text, screen.Qsn.Text)
        Assert.True(screen.Qsn.Visible And screen.RichTextBox1.Visible)
        ' Cards row 4 is the Ace of Hearts, card 4.
        Assert.Equal("Wealth and good fortune come your way", screen.RichTextBox1.Text)
        ' Child index 0 is the front of Panel2's z-order, so the card 4 picture is the one on
        ' show.
        Assert.Equal(0, screen.Panel2.Controls.GetChildIndex(screen.P4))
        Assert.Equal(screen.RichTextBox1.Text, Scalar("Select Ans from Prnt where Id=1 and Nme='RAM'"))
        ' Stts 1 marks question 1 as asked, and qsnCountr counts the questions asked so far.
        Assert.Equal(1L, Scalar("Select Stts from Ques where ID=1"))
        Assert.Equal(1, Module1.qsnCountr)
    End Sub

    <Fact>
    Public Sub HindiQuestionTakesHindiListAndAnswer()
        Dim screen As CardShuffle = Shuffled("Hindi")
        Dim main As Mdi = MyProject.Forms.Mdi
        main.q2.PerformClick()
        ' In Hindi the question text comes from QuesH, not from the menu item's own text.
        Assert.Equal(Scalar("Select Q from QuesH where ID=2"), screen.Qsn.Text)
        Assert.Equal("[H] Wealth and good fortune come your way", screen.RichTextBox1.Text)
        Assert.Equal(1L, Scalar("Select Stts from QuesH where ID=2"))
    End Sub

    <Fact>
    Public Sub QuestionAskedAgainShowsSavedAnswerAndReplacesItsPrintRow()
        Dim screen As CardShuffle = Shuffled()
        Dim main As Mdi = MyProject.Forms.Mdi
        main.q1.PerformClick()
        main.q2.PerformClick()
        ' Later questions take Cards row 36, the 7 of Spades.
        Assert.Equal("A happy and peaceful life lies ahead", screen.RichTextBox1.Text)
        main.q1.PerformClick()
        Assert.Equal("Wealth and good fortune come your way", screen.RichTextBox1.Text)
        Assert.Equal(0, screen.Panel2.Controls.GetChildIndex(screen.P4))
        Assert.Equal(2L, Scalar("Select count(*) from SaveQA"))
        Assert.Equal(2L, Scalar("Select count(*) from Prnt"))
        ' Asking q1 again removes its print row and inserts it with the next Id: q1 and q2 took
        ' Ids 1 and 2, so the new row gets 3. Quotes are doubled to keep the SQL literal intact.
        Assert.Equal(3L, Scalar("Select Id from Prnt where Qsn='" & main.q1.Text.Replace("'", "''") & "'"))
    End Sub

    <Fact>
    Public Sub MainMenuLinkClosesItsScreen()
        Dim screen As CardShuffle = Shuffled()
        Dim main As Mdi = MyProject.Forms.Mdi
        ' ClickLink raises LinkClicked through reflection. The link disposes its screen and hides
        ' the Questions menu.
        ClickLink(screen.LinkLabel1)
        Assert.True(screen.IsDisposed)
        Assert.False(main.QuestionsToolStripMenuItem.Visible)
        main.YourDietyToolStripMenuItem.PerformClick()
        Dim diety As Dieties = MyProject.Forms.Dieties
        Assert.True(diety.Visible)
        ClickLink(diety.LinkLabel1)
        Assert.True(diety.IsDisposed)
    End Sub
End Class
