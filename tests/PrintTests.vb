''' <summary>
''' Tests the File menu's Print item. Rows are put straight into Prnt with parameterised inserts.
''' The report form is opened modally, so its grid is read inside the answer before closing it. With
''' Prnt empty, a message box appears in place of the report.
''' </summary>
Public Class PrintTests
    Inherits ProgramTest

    <Fact>
    Public Sub PrintShowsEveryReadingOfTheSession()
        StartWithClient()
        ' The ? markers are filled in order from the values that follow.
        Module1.executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", "Your Diety", "English", "Lord Shiva", "RAM", "9876543210", 1)
        Module1.executenonquery("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values(?,?,?,?,?,?)", "Remedy", "English", "Feed birds", "RAM", "9876543210", 2)
        Dim shown As New List(Of String)
        Answering(Sub() MyProject.Forms.Mdi.PrintToolStripMenuItem.PerformClick(),
                  Sub(f)
                      Dim report As Prnt = f
                      For Each row As DataGridViewRow In report.ReportViewer1.Rows
                          shown.Add(row.Cells("Qsn").Value & "|" & row.Cells("Ans").Value & "|" & row.Cells("Mbl").Value)
                      Next
                      f.Close()
                  End Sub)
        ' Rows are expected in the order they went into Prnt.
        Assert.Equal({"Your Diety|Lord Shiva|9876543210", "Remedy|Feed birds|9876543210"}, shown)
    End Sub

    <Fact>
    Public Sub PrintWithNoReadingsSaysSo()
        StartWithClient()
        ' Answering fails if the report form also opens, because only one answer is given.
        Answering(Sub() MyProject.Forms.Mdi.PrintToolStripMenuItem.PerformClick(),
                  Says("There Is No Record To Print !", DialogResult.OK))
    End Sub
End Class
