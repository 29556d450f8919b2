''' <summary>
''' The four reading screens, each opened from its File menu item after a client is entered and
''' read with a click on the deck. The demo reads fixed Cards rows (Card = Id), so each reading is
''' known; the ranking and tie tests change those rows in their own database.
''' </summary>
Public Class ReadingTests
    Inherits ProgramTest

    ''' <summary>
    ''' The card picture in front of the panel is the card shown.
    ''' </summary>
    Private Shared Function Shown(ByVal cards As Panel) As String
        Return cards.Controls(0).Name
    End Function

    Private Shared Function PrntRows() As String
        Return Scalar("Select group_concat(Id || '|' || Qsn || '|' || L || '|' || Ans || '|' || Nme || '|' || Mbl, ';') from Prnt")
    End Function

    <Fact>
    Public Sub DietyShowsTheDeityOfTheFixedCardAndSavesIt()
        StartWithClient()
        MyProject.Forms.Mdi.YourDietyToolStripMenuItem.PerformClick()
        Dim screen As Dieties = MyProject.Forms.Dieties
        screen.Button1_Click(Nothing, EventArgs.Empty)
        Assert.Equal("Goddess Kali", screen.RichTextBox1.Text)
        Assert.Equal("P42", Shown(screen.Panel2))
        Assert.Equal("1|Your Diety :|English|Goddess Kali|RAM|9876543210", PrntRows())
        Assert.Equal("Goddess Kali|English|9876543210|42", Scalar("Select Dty || '|' || L || '|' || mbl || '|' || Crd from SveDity"))
    End Sub

    <Fact>
    Public Sub DietyRepeatedShowsTheSavedDeityAndReplacesItsPrintRow()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        main.YourDietyToolStripMenuItem.PerformClick()
        MyProject.Forms.Dieties.Button1_Click(Nothing, EventArgs.Empty)
        ' A second reading of an unsaved client would read Cards row 21 (Goddess Durga).
        main.YourDietyToolStripMenuItem.PerformClick()
        Assert.Equal("Goddess Kali", MyProject.Forms.Dieties.RichTextBox1.Text)
        Assert.Equal("P42", Shown(MyProject.Forms.Dieties.Panel2))
        Assert.Equal(1L, Scalar("Select count(*) from SveDity"))
        Assert.Equal("2|Your Diety :|English|Goddess Kali|RAM|9876543210", PrntRows())
    End Sub

    <Fact>
    Public Sub DietySavedInEnglishIsLookedUpAgainInHindi()
        Module1.executenonquery("Insert into SveDity(Dty,L,mbl,Crd) values(?,?,?,?)", "Lord Shiva", "English", 9876543210L, 5)
        StartWithClient("Hindi")
        MyProject.Forms.Mdi.YourDietyToolStripMenuItem.PerformClick()
        Dim screen As Dieties = MyProject.Forms.Dieties
        screen.Button1_Click(Nothing, EventArgs.Empty)
        Assert.Equal("[H] Lord Shiva", screen.RichTextBox1.Text)
        Assert.Equal("P5", Shown(screen.Panel2))
        Assert.Equal("1|" & screen.Qsn.Text & "|Hindi|[H] Lord Shiva|RAM|9876543210", PrntRows())
    End Sub

    <Fact>
    Public Sub RemedyShowsTheRemedyOfTheFixedCard()
        StartWithClient()
        MyProject.Forms.Mdi.RemedyToolStripMenuItem.PerformClick()
        Dim screen As Remedies = MyProject.Forms.Remedies
        screen.Button1_Click(Nothing, EventArgs.Empty)
        Assert.Equal("Offer water to the Sun at sunrise", screen.RichTextBox1.Text)
        Assert.Equal("P29", Shown(screen.Panel2))
        Assert.Equal("1|Your Remedy :|English|Offer water to the Sun at sunrise|RAM|9876543210", PrntRows())
    End Sub

    ''' <summary>
    ''' Runs a Favorable Day reading after putting the given cards in Cards rows 1 to 13, whose
    ''' lowest card is 1 (Jack of Hearts, strength 11) and highest 13 (10 of Hearts, 10).
    ''' </summary>
    Private Shared Function FavorableDay(ByVal ParamArray idAndCard() As Integer) As FDays
        StartWithClient()
        For i As Integer = 0 To idAndCard.Length - 1 Step 2
            Module1.executenonquery("Update Cards set Card=? where Id=?", idAndCard(i + 1), idAndCard(i))
        Next
        MyProject.Forms.Mdi.FavouToolStripMenuItem.PerformClick()
        MyProject.Forms.FDays.Button1_Click(Nothing, EventArgs.Empty)
        Return MyProject.Forms.FDays
    End Function

    <Fact>
    Public Sub FavorableDayShowsTheStrongerOfTheLowestAndHighestCard()
        Dim screen As FDays = FavorableDay()
        Assert.Equal("Thursday", screen.RichTextBox1.Text)
        Assert.Equal("P1", Shown(screen.Panel2))
        Assert.Equal("1|Favorable Day Of The Week :|English|Thursday|RAM|9876543210", PrntRows())
    End Sub

    <Fact>
    Public Sub FavorableDayShowsTheHighestCardWhenItIsStronger()
        Dim screen As FDays = FavorableDay(13, 15) ' King of Diamonds, 13
        Assert.Equal("Sunday", screen.RichTextBox1.Text)
        Assert.Equal("P15", Shown(screen.Panel2))
    End Sub

    <Fact>
    Public Sub FavorableDayShowsBothDaysOnATie()
        Dim screen As FDays = FavorableDay(13, 14) ' Jack of Diamonds, 11
        Assert.Equal("Thursday And Friday", screen.RichTextBox1.Text)
        Assert.True(screen.Timer1.Enabled)
        Assert.Contains(Shown(screen.Panel2), {"P1", "P14"})
    End Sub

    ''' <summary>
    ''' Runs a Favorable Month reading after putting the given cards in Cards rows 27 to 39, whose
    ''' lowest card is 27 (Jack of Spades, strength 11) and highest 39 (10 of Spades, 10).
    ''' </summary>
    Private Shared Function FavorableMonth(ByVal ParamArray idAndCard() As Integer) As FMnth
        StartWithClient()
        For i As Integer = 0 To idAndCard.Length - 1 Step 2
            Module1.executenonquery("Update Cards set Card=? where Id=?", idAndCard(i + 1), idAndCard(i))
        Next
        MyProject.Forms.Mdi.FavorableMonthToolStripMenuItem.PerformClick()
        MyProject.Forms.FMnth.Button1_Click(Nothing, EventArgs.Empty)
        Return MyProject.Forms.FMnth
    End Function

    <Fact>
    Public Sub FavorableMonthShowsTheStrongerOfTheLowestAndHighestCard()
        Dim screen As FMnth = FavorableMonth()
        Assert.Equal("May", screen.RichTextBox1.Text)
        Assert.Equal("P27", Shown(screen.Panel2))
        Assert.Equal("1|Favorable Month Of The Year :|English|May|RAM|9876543210", PrntRows())
    End Sub

    <Fact>
    Public Sub FavorableMonthShowsTheHighestCardWhenItIsStronger()
        Dim screen As FMnth = FavorableMonth(39, 41) ' King of Clubs, 13
        Assert.Equal("October", screen.RichTextBox1.Text)
        Assert.Equal("P41", Shown(screen.Panel2))
    End Sub

    <Fact>
    Public Sub FavorableMonthShowsBothMonthsOnATie()
        Dim screen As FMnth = FavorableMonth(27, 1, 38, 40) ' Jack of Hearts and Jack of Clubs, 11
        Assert.Equal("November And August", screen.RichTextBox1.Text)
        Assert.True(screen.Timer1.Enabled)
        Assert.Contains(Shown(screen.Panel2), {"P1", "P40"})
    End Sub
End Class
