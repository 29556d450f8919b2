''' <summary>
''' Tests of the Relationship reading (Rltn), which reads one card per relation chosen in Mdi's
''' Relation With combo. Shuffled must run first: Relation With stays unavailable until the deck is
''' clicked. Each choice then fills Rltn's question, answer and front card and writes one Prnt row
''' for that question. The specific-person entry opens OtrQsn instead, so AskAboutSpecificPerson
''' answers that dialog and the typed question is saved in SaveYsNo as well. The Hindi entry and
''' CardValueH take the place of the English ones when the client is Hindi.
''' </summary>
Public Class RelationTests
    Inherits ProgramTest

    Const Specific As String = "A Specific Or Undisclosed Person"
    ''' <summary>
    ''' The specific-person entry as it stands in the Hindi combo list; the Hindi test selects it by
    ''' this exact text.
    ''' </summary>
    Const SpecificH As String = "d¨bZ foÓsÔ ;k xqIr O;fDr"

    ''' <summary>
    ''' Starts with a client, opens File > Relationship and clicks the deck once.
    ''' </summary>
    Private Shared Function Shuffled(Optional ByVal language As String = "English") As Rltn
        StartWithClient(language)
        MyProject.Forms.Mdi.RelationshipToolStripMenuItem.PerformClick()
        Dim screen As Rltn = MyProject.Forms.Rltn
        ' PAries is passed as the sender, the deck picture a real click would come from.
        screen.Button1_Click(screen.PAries, EventArgs.Empty)
        Return screen
    End Function

    ''' <summary>
    ''' Picks the specific person in Relation With and types the question in the box that opens.
    ''' </summary>
    Private Shared Sub AskAboutSpecificPerson(ByVal entry As String, ByVal question As String)
        ' Selecting this entry opens OtrQsn; the second lambda fills it and presses Ok, so the
        ' reading runs with the typed question before Answering returns.
        Answering(Sub() MyProject.Forms.Mdi.ToolStripComboBox1.SelectedItem = entry,
                  Sub(dialog)
                      Dim box As OtrQsn = dialog
                      box.RichTextBox1.Text = question
                      box.btnOk.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Controls(0) is the top of Panel2's z-order, so it is the card picture the user sees.
    ''' </summary>
    Private Shared Function FrontCard(ByVal screen As Rltn) As String
        Return screen.Panel2.Controls(0).Name
    End Function

    <Fact>
    Public Sub RelationshipShufflesThenReadsTheChosenRelation()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        main.RelationshipToolStripMenuItem.PerformClick()
        Dim screen As Rltn = MyProject.Forms.Rltn
        Assert.True(screen.Visible)
        Assert.True(screen.Label4.Visible)
        ' Before the deck is clicked, no relation can be chosen.
        Assert.False(main.RelationWithToolStripMenuItem.Available)

        screen.Button1_Click(screen.PAries, EventArgs.Empty)
        ' One deck click moves the shuffle count from 0 to 1, sets Label6 to Yes and unlocks
        ' Relation With; Panel1 is disabled so the deck cannot be shuffled again.
        Assert.Equal("1", main.Label9.Text)
        Assert.Equal("Yes", main.Label6.Text)
        Assert.True(main.RelationWithToolStripMenuItem.Available)
        Assert.False(screen.Panel1.Enabled)

        main.ToolStripComboBox1.SelectedItem = "Brother"
        Assert.Equal("Brother", screen.Qsn.Text)
        ' The demo reads a fixed card for each relation, and Brother's card is 3, so the answer is
        ' CardValue's Rltn text for card 3.
        Assert.Equal(Scalar("Select Rltn from CardValue where CardNo=3"), screen.RichTextBox1.Text)
        Assert.Equal("P3", FrontCard(screen))
        Assert.True(screen.RichTextBox1.Visible)
        ' Only the chosen relation is marked in Rltnshp; every other row keeps Stts 0.
        Assert.Equal(1L, Scalar("Select Stts from Rltnshp where RltnWth='Brother'"))
        Assert.Equal(0L, Scalar("Select count(*) from Rltnshp where Stts<>0 and RltnWth<>'Brother'"))
        Assert.Equal(screen.RichTextBox1.Text, Scalar("Select Ans from Prnt where Qsn='Brother' and L='English' and Nme='RAM' and Mbl='9876543210'"))
    End Sub

    <Fact>
    Public Sub ARelationReadAgainReplacesItsPrintRow()
        Shuffled()
        Dim main As Mdi = MyProject.Forms.Mdi
        ' Father gets Prnt Id 1 and Boss Id 2; reading Father again drops its row and adds Id 3,
        ' which leaves two rows and Father at Id 3.
        main.ToolStripComboBox1.SelectedItem = "Father"
        main.ToolStripComboBox1.SelectedItem = "Boss"
        main.ToolStripComboBox1.SelectedItem = "Father"
        Assert.Equal(2L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(3L, Scalar("Select Id from Prnt where Qsn='Father'"))
    End Sub

    <Fact>
    Public Sub SpecificPersonAnswersTheTypedQuestionAndSavesIt()
        Dim screen As Rltn = Shuffled()
        AskAboutSpecificPerson(Specific, "Will he return my money?")
        ' Pressing Ok in OtrQsn leaves Module1.ok at "1".
        Assert.Equal("1", Module1.ok)
        Assert.Equal("Will he return my money?", screen.Qsn.Text)
        Assert.Equal(Scalar("Select Rltn from CardValue where CardNo=10"), screen.RichTextBox1.Text)
        Assert.Equal("P10", FrontCard(screen))
        Assert.Equal(1L, Scalar("Select count(*) from SaveYsNo"))
        ' SaveYsNo keeps the card by its name text, not by CardNo, next to the typed question and
        ' its answer.
        Assert.Equal(screen.RichTextBox1.Text, Scalar("Select ans from SaveYsNo where Q='Will he return my money?' and Card='7 of Hearts'"))
        Assert.Equal(screen.RichTextBox1.Text, Scalar("Select Ans from Prnt where Qsn='Will he return my money?'"))
    End Sub

    <Fact>
    Public Sub SpecificPersonChosenAgainBringsTheSavedAnswerBackInHindi()
        Dim screen As Rltn = Shuffled("Hindi")
        Dim main As Mdi = MyProject.Forms.Mdi
        AskAboutSpecificPerson(SpecificH, "Will she call me?")
        ' A Hindi client reads the same card 10 from CardValueH.
        Assert.Equal(Scalar("Select Rltn from CardValueH where CardNo=10"), screen.RichTextBox1.Text)
        main.ToolStripComboBox1.SelectedItem = "[H] Father"
        Assert.Equal("P1", FrontCard(screen))
        ' Choosing the specific person again opens no dialog here; the saved question and answer
        ' come back from SaveYsNo and no second row is added.
        main.ToolStripComboBox1.SelectedItem = SpecificH
        Assert.Equal("Will she call me?", screen.Qsn.Text)
        Assert.Equal(Scalar("Select ans from SaveYsNo"), screen.RichTextBox1.Text)
        Assert.Equal("P10", FrontCard(screen))
        Assert.Equal(1L, Scalar("Select count(*) from SaveYsNo"))
        ' The read-back leaves Rltn's relation as it was; choosing that relation again reads it again.
        main.ToolStripComboBox1.SelectedItem = "[H] Father"
        ' Father reads card 1 again and shows its own question.
        Assert.Equal("[H] Father", screen.Qsn.Text)
        Assert.Equal("P1", FrontCard(screen))
    End Sub
End Class
