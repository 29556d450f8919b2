''' <summary>
''' File > Success Or Failure (ScsFlr), its question box ScsOtrQ and the Hindi keyboard HinKyBrd2.
''' </summary>
Public Class SuccessTests
    Inherits ProgramTest

    ''' <summary>
    ''' Opens Success Or Failure for a client and shuffles the deck with a click.
    ''' </summary>
    Private Shared Function ShuffledScsFlr(Optional ByVal language As String = "English") As ScsFlr
        StartWithClient(language)
        MyProject.Forms.Mdi.SuccessOrFailureToolStripMenuItem.PerformClick()
        MyProject.Forms.ScsFlr.Button1_Click(Nothing, EventArgs.Empty)
        Return MyProject.Forms.ScsFlr
    End Function

    ''' <summary>
    ''' Questions > "Question About Success && Failure", typing the question and pressing Ok.
    ''' </summary>
    Private Shared Sub Ask(ByVal question As String)
        Answering(Sub() MyProject.Forms.Mdi.QOtr.PerformClick(),
                  Sub(dialog)
                      Dim box As ScsOtrQ = dialog
                      box.RichTextBox1.Text = question
                      box.btnOk.PerformClick()
                  End Sub)
    End Sub

    <Fact>
    Public Sub TypedQuestionIsAnsweredWithCardAndPrintRow()
        Dim scs As ScsFlr = ShuffledScsFlr()
        Assert.True(scs.Visible)
        Assert.Equal("Yes", MyProject.Forms.Mdi.Label7.Text)
        Assert.True(MyProject.Forms.Mdi.QsnMenuTool.Visible)

        Ask("Will I pass?")

        Assert.Equal("Will I pass?", scs.Qsn.Text)
        Assert.Equal("Success", scs.RichTextBox1.Text)
        Assert.Equal(0, scs.Panel2.Controls.GetChildIndex(scs.P16))
        Assert.Equal("Success", Scalar("Select Ans from Prnt where Qsn='Will I pass?'"))
        Assert.Equal(1L, Scalar("Select count(*) from Prnt"))
    End Sub

    <Fact>
    Public Sub EachQuestionIsAnsweredAndKeepsOnePrintRow()
        Dim scs As ScsFlr = ShuffledScsFlr()
        Ask("Will I pass?")
        Ask("Will I win?")
        Assert.Equal("Will I win?", scs.Qsn.Text)
        Assert.Equal("Failure", scs.RichTextBox1.Text)
        Assert.Equal(0, scs.Panel2.Controls.GetChildIndex(scs.P29))

        Ask("Will I win?")
        Assert.Equal(2L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(3L, Scalar("Select Id from Prnt where Qsn='Will I win?'"))
    End Sub

    ''' <summary>
    ''' The test gives no window the X input focus, so SendKeys types nothing: the sending keys are
    ''' checked by the focus they give the question box, the appending keys by their text.
    ''' </summary>
    <Fact>
    Public Sub HindiKeyboardTypesIntoQuestionBox()
        Dim scs As ScsFlr = ShuffledScsFlr("Hindi")
        Dim keyboard As HinKyBrd2 = Nothing
        Answering(Sub() MyProject.Forms.Mdi.QOtr.PerformClick(),
                  Sub(dialog)
                      Dim box As ScsOtrQ = dialog
                      Assert.True(box.kb.Visible)
                      ClickLink(box.kb)
                      keyboard = MyProject.Forms.HinKyBrd2
                      Assert.Equal(keyboard.Size, keyboard.MaximumSize)
                      Assert.Equal((Screen.PrimaryScreen.WorkingArea.Height - keyboard.Height) \ 2 + 181, keyboard.Top)
                      For Each key As Button In New Button() {keyboard.Button2, keyboard.Button50, keyboard.Button34, keyboard.Button94}
                          box.btnOk.Focus()
                          key.PerformClick()
                          Assert.True(box.RichTextBox1.Focused, key.Name)
                      Next
                      keyboard.Button1.PerformClick()
                      keyboard.Button7.PerformClick()
                      keyboard.Button13.PerformClick()
                      Assert.Equal("~^+", box.RichTextBox1.Text)
                      box.btnOk.PerformClick()
                  End Sub)
        Assert.False(keyboard.Visible)
        Assert.Equal("~^+", scs.Qsn.Text)
        Assert.Equal("[H] Success", scs.RichTextBox1.Text)
    End Sub
End Class
