''' <summary>
''' Tests of the Favourable Week reading (FWk). It ranks the lowest and highest cards of Cards rows
''' 14 to 26 and answers with the stronger one. Each reading writes one Prnt row under the Question
''' text, and opening the menu item again replaces that row. After a shuffle on sfl, the answer
''' appears as soon as the menu item is chosen.
''' </summary>
Public Class WeekTests
    Inherits ProgramTest

    ''' <summary>
    ''' The Prnt question this reading is stored under.
    ''' </summary>
    Private Const Question As String = "Favorable Week Of The Month :"

    <Fact>
    Public Sub FavourableWeekShufflesAndRevealsOnDeckClick()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        main.FavourableWeekToolStripMenuItem.PerformClick()
        Dim week As FWk = MyProject.Forms.FWk
        Assert.True(week.Visible)
        Assert.False(week.RichTextBox1.Visible)

        ' Until the deck is clicked the answer box stays hidden.
        week.Button1_Click(week.PPisces, EventArgs.Empty)

        Assert.Equal("1", main.Label9.Text)
        Assert.True(week.RichTextBox1.Visible)
        Assert.False(week.Panel1.Enabled)
        ' Rows Id 14 to 26 hold cards 14 to 26: the Jack (14, strength 11) beats the 10 (26).
        Assert.Equal("Fourth Week", week.RichTextBox1.Text)
        ' The answering card, 14, is placed in front of Panel2.
        Assert.Same(week.P14, week.Panel2.Controls(0))
        Assert.Equal("Fourth Week", Scalar("Select Ans from Prnt where Qsn='" & Question & "' and L='English' and Nme='RAM' and Id=1"))
    End Sub

    <Fact>
    Public Sub StrongerHighestCardAnswersAndItsRowIsReplaced()
        StartWithClient()
        ' Cards 17 to 19 (Ace, 2, 3) in rows 14 to 16: the lowest is the Ace (strength 1), so the
        ' highest, 26 (strength 10), answers; being a multiple of 13 it shows card 25.
        Module1.Db.Command("Update Cards set Card=Id+3 where Id>13 and Id<17").ExecuteNonQuery()
        Dim main As Mdi = MyProject.Forms.Mdi
        main.FavourableWeekToolStripMenuItem.PerformClick()
        Dim week As FWk = MyProject.Forms.FWk
        week.Button1_Click(week.PPisces, EventArgs.Empty)
        Assert.Equal("Second Week", week.RichTextBox1.Text)
        Assert.Same(week.P25, week.Panel2.Controls(0))

        ' Opening the menu item again reads again: the first row (Id 1) is removed and Id 2 takes
        ' its place.
        main.FavourableWeekToolStripMenuItem.PerformClick()
        Assert.Equal(1L, Scalar("Select count(*) from Prnt where Qsn='" & Question & "'"))
        Assert.Equal(2L, Scalar("Select Id from Prnt where Qsn='" & Question & "'"))
    End Sub

    <Fact>
    Public Sub HindiWeekRevealsAtOnceAfterTheShuffleScreen()
        StartWithClient("Hindi")
        Dim shuffle As sfl = MyProject.Forms.sfl
        ' After a shuffle on sfl, FWk answers when it opens, with no deck click.
        shuffle.Button1.PerformClick()
        MyProject.Forms.Mdi.FavourableWeekToolStripMenuItem.PerformClick()
        Dim week As FWk = MyProject.Forms.FWk
        Assert.Equal("[H] Fourth Week", week.RichTextBox1.Text)
        ' Hindi answers are shown in the FS Hindi font.
        Assert.Equal("FS Hindi", week.RichTextBox1.Font.OriginalFontName)
        Assert.Equal("[H] Fourth Week", Scalar("Select Ans from Prnt where L='Hindi'"))
    End Sub
End Class
