''' <summary>
''' Opening the splash screen brings up Mdi with the client dialog (UserInformation) on top, with
''' English preselected; Relation With lists one item per Rltnshp row.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsMainWindowWithClientDialog()
        Dim language As String = Nothing
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Sub(dialog)
                      Assert.IsType(Of UserInformation)(dialog)
                      language = CType(dialog, UserInformation).ComboBox1.Text
                      dialog.Close()
                  End Sub)
        Dim main As Mdi = MyProject.Forms.Mdi
        Assert.True(main.Visible)
        Assert.Equal("English", language)
        Assert.Equal(Scalar("Select count(*) from Rltnshp"), CLng(main.ToolStripComboBox1.Items.Count))
    End Sub
End Class
