''' <summary>
''' Checks the shuffle screen that opens after a client is entered, and the About Us dialog. One
''' click on sfl's button counts the shuffle in Mdi's Label9 and locks that deck. After that, a
''' reading opened from the menu shows its answer without needing its own deck click.
''' </summary>
Public Class ShuffleTests
    Inherits ProgramTest

    <Fact>
    Public Sub ShuffleScreenAfterClientShufflesOnceForTheReadings()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        Dim shuffle As sfl = MyProject.Forms.sfl
        Assert.True(shuffle.Visible)
        Assert.Same(main, shuffle.MdiParent)
        Assert.Equal("0", main.Label9.Text)

        ' Label9 goes from "0" to "1", the count the readings check before they answer.
        shuffle.Button1.PerformClick()

        Assert.Equal("1", main.Label9.Text)
        Assert.False(shuffle.Panel1.Enabled)
        Assert.False(shuffle.Label4.Visible)
        ' A reading chosen now shows its answer without a click on its own deck.
        main.FavouToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.FDays.RichTextBox1.Visible)
        Assert.NotEqual("", MyProject.Forms.FDays.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub AboutUsShowsTheProgramNameAndCloses()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        Dim shown As String = Nothing
        Answering(Sub() main.AboutUsToolStripMenuItem.PerformClick(),
                  Sub(dialog)
                      Dim about As AboutUs = dialog
                      shown = about.Label1.Text
                      about.Button1.PerformClick()
                  End Sub)
        ' Mdi's caption is the About Us program name followed by " - [RAM]", the client's name.
        Assert.Equal(main.Text, shown & " - [RAM]")
        Assert.False(MyProject.Forms.AboutUs.Visible)
    End Sub
End Class
