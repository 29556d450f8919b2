Public Class FavorableTests
    Inherits ProgramTest

    ''' <summary>
    ''' Starts the program with no client, opens the screen from the File menu, which brings up the
    ''' client dialog, and enters a client born on 20 January (Aquarius) there with Proceed.
    ''' </summary>
    Private Shared Sub OpenForNewClient(ByVal menuItem As ToolStripMenuItem)
        Answering(Sub() MyProject.Forms.Splsh.Show(), Sub(dialog) dialog.Close())
        menuItem.PerformClick()
        Dim details As UserInformation = MyProject.Forms.UserInformation
        Assert.True(details.Visible)
        details.txtName.Text = "RAM"
        details.txtMbl.Text = "9876543210"
        details.txtDOB.Value = New Date(1990, 1, 20)
        Answering(Sub() details.btnPcd.PerformClick(),
                  Says("This Is A Demo Version, So Every Time You'll Get Same Results.", DialogResult.OK))
        Assert.False(details.Visible)
    End Sub

    ''' <summary>
    ''' Opens the screen from the File menu after a client is entered, applies the row changes to
    ''' this test's database, and clicks the deck.
    ''' </summary>
    Private Shared Sub ReadDeck(ByVal menuItem As Func(Of Mdi, ToolStripMenuItem), ByVal deck As Action, ByVal rows As String)
        StartWithClient()
        menuItem(MyProject.Forms.Mdi).PerformClick()
        For Each sql As String In rows.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
            executenonquery(sql)
        Next
        deck()
    End Sub

    Private Shared Sub AssertScreen(ByVal screen As Form, ByVal sign As Label, ByVal deck As PictureBox, ByVal panel1 As Panel, ByVal label4 As Label)
        Dim main As Mdi = MyProject.Forms.Mdi
        Assert.True(screen.Visible)
        Assert.Same(main, screen.MdiParent)
        Assert.Equal(main.Size.Height - 80, screen.Height)
        Assert.Equal(main.Size.Width - 40, screen.Width)
        Assert.Equal("Aquarius", sign.Text)
        Assert.Same(deck, panel1.Controls(0))
        Assert.Equal("Click On The Deck To Shuffle", label4.Text)
        Assert.True(panel1.Enabled)
        GetType(Control).GetMethod("OnMouseHover", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(deck, {EventArgs.Empty})
        Assert.Equal(Cursors.Hand, panel1.Cursor)
    End Sub

    Private Shared Sub AssertPrnt(ByVal qsn As String, ByVal ans As String)
        Assert.Equal(1L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(qsn, Scalar("Select Qsn from Prnt"))
        Assert.Equal(ans, Scalar("Select Ans from Prnt"))
        Assert.Equal("English", Scalar("Select L from Prnt"))
        Assert.Equal("RAM", Scalar("Select Nme from Prnt"))
        Assert.Equal("9876543210", Scalar("Select Mbl from Prnt"))
    End Sub

    <Fact>
    Public Sub FavorableNumberOpensForTheClient()
        OpenForNewClient(MyProject.Forms.Mdi.FavorableNumberToolStripMenuItem)
        Dim screen As FNum = MyProject.Forms.FNum
        AssertScreen(screen, screen.Sign, screen.PAquarius, screen.Panel1, screen.Label4)
        Assert.Equal("9876543210", screen.Mbl.Text)
    End Sub

    <Fact>
    Public Sub FavorableColorsOpensForTheClient()
        OpenForNewClient(MyProject.Forms.Mdi.FavorableColorsToolStripMenuItem)
        Dim screen As FClr = MyProject.Forms.FClr
        AssertScreen(screen, screen.Sign, screen.PAquarius, screen.Panel1, screen.Label4)
        Assert.Equal("9876543210", screen.Mbl.Text)
    End Sub

    ''' <summary>
    ''' The fixed rows give low card 30 (Ace of Spades) and high card 38 (9 of Spades): the low
    ''' card is weaker, so both numbers show in turn, with the race number of the high card.
    ''' </summary>
    <Fact>
    Public Sub FavorableNumberReadsTheDeck()
        ReadDeck(Function(m) m.FavorableNumberToolStripMenuItem, Sub() MyProject.Forms.FNum.Button1_Click(Nothing, EventArgs.Empty), "")
        Dim screen As FNum = MyProject.Forms.FNum
        Dim answer As String = "Number 1 Is Favorable For You And Number 9 Is Unfavorable For You (Race No is 18)"
        Assert.Equal(answer, screen.RichTextBox1.Text)
        Assert.True(screen.RichTextBox1.Visible)
        Assert.Equal("1 Time", screen.Label1.Text)
        Dim shown As New HashSet(Of Control)
        Dim till As Date = Now.AddSeconds(1.5)
        Do While Now < till
            Application.DoEvents()
            shown.Add(screen.Panel2.Controls(0))
        Loop
        Assert.Equal(New HashSet(Of Control) From {screen.P30, screen.P38}, shown)
        AssertPrnt("Favorable Numbers :", answer)
    End Sub

    ''' <summary>
    ''' Each row set reaches one branch of the low card (Card1) against the high card (Card2) of
    ''' Cards Id 27 to 39: stronger, equal or weaker in strength, or the same number.
    ''' </summary>
    <Theory>
    <InlineData("Update CardValue set Stnth=20 where CardNo=30", "Number 1 Is Favorable For You And Number 9 Is Unfavorable For You (Race No is 10)")>
    <InlineData("Update Cards set Card=Card+26 where Id<14;Update Cards set Card=Card-26 where Id>26 And Id<40;Update CardValue set Stnth=20 where CardNo=4", "Number 1 Is Favorable For You (Race No is 10)")>
    <InlineData("Update CardValue set Stnth=1 where CardNo=38", "Number 1 Is Favorable For You And Number 9 Is Unfavorable For You")>
    <InlineData("Update Cards set Card=27 where Id=25;Update Cards set Card=25 where Id=27;Update CardValue set vlu=5 where CardNo=38", "Number 9 Is Favorable For You And Number 5 Is Unfavorable For You (Race No is 9)")>
    <InlineData("Update Cards set Card=27 where Id=20;Update Cards set Card=20 where Id=27;Update CardValue set Stnth=4 where CardNo=38", "Number 4 Is Favorable For You And Number 9 Is Unfavorable For You (Race No is 13)")>
    <InlineData("Update Cards set Card=Card+26 where Id<14;Update Cards set Card=Card-26 where Id>26 And Id<40", "Number 9 Is Unfavorable For You")>
    <InlineData("Update CardValue set vlu=1 where CardNo=38", "Number 1 Is Favorable For You")>
    Public Sub FavorableNumberWeighsLowCardAgainstHighCard(ByVal rows As String, ByVal answer As String)
        ReadDeck(Function(m) m.FavorableNumberToolStripMenuItem, Sub() MyProject.Forms.FNum.Button1_Click(Nothing, EventArgs.Empty), rows)
        Assert.Equal(answer, MyProject.Forms.FNum.RichTextBox1.Text)
    End Sub

    ''' <summary>
    ''' The fixed rows put cards 15, 16, 17, 28, 29, 30, 41, 42 and 43 in the nine places: 17 (Ace
    ''' of Diamonds) gives the favourable colour, 30 (Ace of Spades) the unfavourable one.
    ''' </summary>
    <Fact>
    Public Sub FavorableColorsReadsTheDeck()
        ReadDeck(Function(m) m.FavorableColorsToolStripMenuItem, Sub() MyProject.Forms.FClr.Button1_Click(Nothing, EventArgs.Empty), "")
        Dim screen As FClr = MyProject.Forms.FClr
        Dim answer As String = "Red and Green Is Favorable And Red and Black Is Un-Favorable For You."
        Assert.Equal(answer, screen.RichTextBox1.Text)
        Assert.True(screen.RichTextBox1.Visible)
        Assert.Same(screen.P13, screen.Panel2.Controls(0))
        AssertPrnt("Favorable Color(s)", answer)
    End Sub

    ''' <summary>
    ''' Each row set swaps cards into the nine places so that a card's own band (direct colour),
    ''' its neighbours' band (combination) or both decide the favourable and unfavourable parts.
    ''' </summary>
    <Theory>
    <InlineData("Update Cards set Card=37 where Id=17;Update Cards set Card=17 where Id=37", "No Suggestion For Any Favorable Color, All Color Will Suit You.")>
    <InlineData("Update Cards set Card=12 where Id=28;Update Cards set Card=28 where Id=12", "Combination Of Purple and Brown, Red and Green Is Favorable And Red and Black Is Un-Favorable For You.")>
    <InlineData("Update Cards set Card=17 where Id=16;Update Cards set Card=16 where Id=17", "Red and Green And Combination Of Red and Green, Pink and Blue Is Favorable And Red and Black Is Un-Favorable For You.")>
    <InlineData("Update Cards set Card=39 where Id=30;Update Cards set Card=30 where Id=39;Update Cards set Card=25 where Id=16;Update Cards set Card=16 where Id=25", "Red and Green, Purple and Silver Is Favorable And Combination Of Red and Grey, Pink and Purple Is Un-Favorable For You.")>
    <InlineData("Update Cards set Card=39 where Id=30;Update Cards set Card=30 where Id=39;Update Cards set Card=25 where Id=16;Update Cards set Card=16 where Id=25;Update Cards set Card=27 where Id=28;Update Cards set Card=28 where Id=27", "Red and Green, Purple and Silver Is Favorable And Combination Of Red and Grey, Pink and Purple Is Un-Favorable For You.")>
    <InlineData("Update Cards set Card=38 where Id=28;Update Cards set Card=28 where Id=38", "Red and Green Is Favorable And Red and Black And Combination Of Purple and Orange, Red and Black Is Un-Favorable For You.")>
    Public Sub FavorableColorsReadsTheBands(ByVal rows As String, ByVal answer As String)
        ReadDeck(Function(m) m.FavorableColorsToolStripMenuItem, Sub() MyProject.Forms.FClr.Button1_Click(Nothing, EventArgs.Empty), rows)
        Assert.Equal(answer, MyProject.Forms.FClr.RichTextBox1.Text)
    End Sub
End Class
