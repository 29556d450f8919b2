''' <summary>
''' The main window's File menu: Open, Save, New and Exit, and closing the main window.
''' </summary>
Public Class OpenSaveTests
    Inherits ProgramTest

    ''' <summary>
    ''' New, Exit and closing the main window show this prompt. Yes saves, No discards the reading
    ''' and Cancel keeps everything as it was.
    ''' </summary>
    Private Const SavePrompt As String = "Do You Want To Save This Record Or Not?"

    ''' <summary>
    ''' A reading of the client RAM in Prnt, as a reading screen leaves it.
    ''' </summary>
    Private Shared Sub Reading()
        ' ExecuteScalar also runs statements that return no rows, so Scalar serves for inserts.
        ' This row matches the client that StartWithClient enters.
        Scalar("Insert into Prnt(Qsn,L,Ans,Nme,Mbl,Id) values('Your Diety :','English','Lord Shiva','RAM','9876543210',1)")
    End Sub

    ''' <summary>
    ''' A client SITA saved earlier with a Hindi reading of two rows.
    ''' </summary>
    Private Shared Sub SavedClient()
        ' Nme holds a serial and the name, as in "5 - SITA". Open shows DOE in Label5.
        Scalar("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE) values('SITA','5 - SITA','9123456780','01/01/1900','01/01/2000')")
        ' The L column is Hindi, and after Open the main window's Hindi item is checked.
        Scalar("Insert into Cus_Record(Qsn,L,Ans,Nme,Mbl,Id) values('Q1','Hindi','A1','SITA','9123456780',1)")
        Scalar("Insert into Cus_Record(Qsn,L,Ans,Nme,Mbl,Id) values('Q2','Hindi','A2','SITA','9123456780',2)")
    End Sub

    Private Shared Function Closes() As Action(Of Form)
        ' Answers the client dialog that New brings back by clicking its Button1, so no client is
        ' entered.
        Return Sub(dialog) CType(dialog, UserInformation).Button1.PerformClick()
    End Function

    <Fact>
    Public Sub OpenCopiesSavedReadingIntoPrntForReview()
        SavedClient()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        main.OpenToolStripMenuItem.PerformClick()
        Dim open As OpenUserInformation = MyProject.Forms.OpenUserInformation
        ' Choosing the name fills in the matching mobile number.
        open.txtName.Text = "5 - SITA"
        Assert.Equal("9123456780", open.txtMbl.Text)
        open.BtnSve.PerformClick()
        Assert.False(open.Visible)
        Assert.Equal(2L, Scalar("Select count(*) from Prnt where Mbl='9123456780'"))
        Assert.True(main.Hin.Checked)
        Assert.Equal("10", main.Label8.Text)
        ' Once a saved reading is open, the Diety and Save items are hidden, so it can't be saved
        ' over again.
        Assert.False(main.YourDietyToolStripMenuItem.Available)
        Assert.False(main.SaveToolStripMenuItem.Available)

        ' After Open, New asks no save question; the only answer given is for the client dialog.
        ' It empties Prnt, leaves Cus_Record alone and brings back the menu items.
        Answering(Sub() main.NewToolStripMenuItem.PerformClick(), Closes())
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(2L, Scalar("Select count(*) from Cus_Record"))
        Assert.True(main.YourDietyToolStripMenuItem.Available)
    End Sub

    <Fact>
    Public Sub ExitAfterOpenDiscardsReadingWithoutAsking()
        SavedClient()
        StartWithClient()
        MyProject.Forms.Mdi.OpenToolStripMenuItem.PerformClick()
        MyProject.Forms.OpenUserInformation.txtMbl.Text = "9123456780"
        MyProject.Forms.OpenUserInformation.BtnSve.PerformClick()
        Assert.Equal(2L, Scalar("Select count(*) from Prnt"))
        ' As with New, Exit after Open empties Prnt and closes every form without the save prompt.
        MyProject.Forms.Mdi.ExitToolStripMenuItem.PerformClick()
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Empty(Application.OpenForms.Cast(Of Form)())
    End Sub

    <Fact>
    Public Sub OpenFindsClientByMobileNumberKeyByKey()
        SavedClient()
        StartWithClient()
        MyProject.Forms.Mdi.OpenToolStripMenuItem.PerformClick()
        Dim open As OpenUserInformation = MyProject.Forms.OpenUserInformation
        ' Nine digits match no client yet, so Label5 keeps its xxxxxxxxxx placeholder. The tenth
        ' digit completes the number and fills in the name and date.
        ClientTests.Typing(open.txtMbl, "912345678")
        Assert.Equal("xxxxxxxxxx", open.Label5.Text)
        ClientTests.Typing(open.txtMbl, "0")
        Assert.Equal("9123456780", open.txtMbl.Text)
        Assert.Equal("5 - SITA", open.txtName.Text)
        Assert.Equal("01/01/2000", open.Label5.Text)
    End Sub

    <Fact>
    Public Sub OpenListsClientsByEntryDate()
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Sub(dialog)
                      ' SITA is saved from the opening dialog; its BtnSve raises the "Successfully
                      ' Saved." box, answered by the last entry. Button1 then closes the dialog
                      ' with no client, and SITA gets serial 1.
                      ClientTests.Enters("SITA", "9123456780", Function(d) d.BtnSve)(dialog)
                      CType(dialog, UserInformation).Button1.PerformClick()
                  End Sub,
                  Says("            Successfully Saved.", DialogResult.OK))
        ' The entry date is written in the current culture's short date format, the form the date
        ' filter is expected to match.
        Scalar("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE) values('RAM','9 - RAM','9876543210','01/01/1900','" & New Date(2000, 1, 1).ToShortDateString() & "')")
        MyProject.Forms.Mdi.OpenToolStripMenuItem.PerformClick()
        Dim open As OpenUserInformation = MyProject.Forms.OpenUserInformation
        ' With RadioButton1 every client is listed.
        Assert.Equal({"1 - SITA", "9 - RAM"}, open.txtName.Items.Cast(Of String)())
        open.RadioButton2.Checked = True
        ' RadioButton2 keeps only clients whose entry date equals DateTimePicker1's value. At
        ' first only SITA matches, because it was saved during this test.
        Assert.Equal({"1 - SITA"}, open.txtName.Items.Cast(Of String)())
        Assert.Equal({"9123456780"}, open.txtMbl.Items.Cast(Of String)())
        open.DateTimePicker1.Value = New Date(2000, 1, 1)
        Assert.Equal({"9 - RAM"}, open.txtName.Items.Cast(Of String)())
        open.RadioButton1.Checked = True
        ' Turning the filter off lists both mobile numbers again.
        Assert.Equal(2, open.txtMbl.Items.Count)
    End Sub

    <Fact>
    Public Sub OpenRefusesMissingNumberOrReadingAndCancelCloses()
        SavedClient()
        StartWithClient()
        MyProject.Forms.Mdi.OpenToolStripMenuItem.PerformClick()
        Dim open As OpenUserInformation = MyProject.Forms.OpenUserInformation
        ' A single action raises two boxes in order. The first click has no mobile number; the
        ' second uses RAM's number, which has no saved reading.
        Answering(Sub()
                      open.BtnSve.PerformClick()
                      open.txtMbl.Text = "9876543210"
                      open.BtnSve.PerformClick()
                  End Sub,
                  Says("        Mobile No. Must Be Required !", DialogResult.OK),
                  Says("There Is No Record To Open !!", DialogResult.OK))
        Assert.True(open.Visible)
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        ' btnPcd closes the dialog without opening anything, so Label8 never shows the "10" that
        ' Open gave in the first test.
        open.btnPcd.PerformClick()
        Assert.False(open.Visible)
        Assert.NotEqual("10", MyProject.Forms.Mdi.Label8.Text)
    End Sub

    <Fact>
    Public Sub SaveReplacesClientsSavedReadingAndEmptiesPrnt()
        StartWithClient()
        ' The SITA row shows that Save replaces only the rows with the client's own mobile number.
        Scalar("Insert into Cus_Record(Qsn,L,Ans,Nme,Mbl,Id) values('Old','English','Old','RAM','9876543210',1)")
        Scalar("Insert into Cus_Record(Qsn,L,Ans,Nme,Mbl,Id) values('Q1','Hindi','A1','SITA','9123456780',1)")
        Reading()
        Answering(Sub() MyProject.Forms.Mdi.SaveToolStripMenuItem.PerformClick(), Says("Record Saved.", DialogResult.OK))
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Equal("Lord Shiva", Scalar("Select Ans from Cus_Record where Mbl='9876543210'"))
        ' Old is replaced by Lord Shiva and SITA's row stays, so the count is 2.
        Assert.Equal(2L, Scalar("Select count(*) from Cus_Record"))
    End Sub

    <Fact>
    Public Sub SaveWithEmptyPrntSaysNothingToSave()
        StartWithClient()
        Answering(Sub() MyProject.Forms.Mdi.SaveToolStripMenuItem.PerformClick(), Says("There Is No Record To Save !", DialogResult.OK))
        Assert.Equal(0L, Scalar("Select count(*) from Cus_Record"))
    End Sub

    <Fact>
    Public Sub NewSavesReadingAndClientThenResetsSession()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        Reading()
        Scalar("Update Ques set Stts=1")
        Scalar("Insert into SaveQA(Q,ans,Card) values('Q','A','C')")
        ' Answers come in order: the prompt, the saved message, then the client dialog that New
        ' opens again.
        Answering(Sub() main.NewToolStripMenuItem.PerformClick(),
                  Says(SavePrompt, DialogResult.Yes),
                  Says("Record Saved.", DialogResult.OK),
                  Closes())
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(1L, Scalar("Select count(*) from Cus_Record where Mbl='9876543210'"))
        Assert.Equal("1 - RAM", Scalar("Select Nme from UsrInfo where MblNo='9876543210'"))
        ' With no earlier row for this mobile, the client gets serial 1 and BNme's counter moves
        ' on to 2.
        Assert.Equal(2L, Scalar("Select V from BNme where Id=1"))
        ' New also resets every question's Stts, empties SaveQA, clears the mobile in Label2,
        ' drops the client from the title and closes all child windows.
        Assert.Equal(0L, Scalar("Select count(*) from Ques where Stts<>0"))
        Assert.Equal(0L, Scalar("Select count(*) from SaveQA"))
        Assert.Equal("", main.Label2.Text)
        Assert.DoesNotContain("RAM", main.Text)
        Assert.Empty(main.MdiChildren)
    End Sub

    <Fact>
    Public Sub NewUpdatesExistingClientKeepingItsSerial()
        ' A client with the same mobile number already exists, with serial 7.
        Scalar("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE) values('RAMU','7 - RAMU','9876543210','01/01/1900','01/01/2000')")
        StartWithClient()
        Reading()
        Answering(Sub() MyProject.Forms.Mdi.NewToolStripMenuItem.PerformClick(),
                  Says(SavePrompt, DialogResult.Yes),
                  Says("Record Saved.", DialogResult.OK),
                  Closes())
        ' New updates that row in place: the name becomes RAM, the serial 7 is kept and DOE
        ' becomes today's short date. Closing the main window renumbers instead, as the last test
        ' shows.
        Assert.Equal(1L, Scalar("Select count(*) from UsrInfo"))
        Assert.Equal("RAM", Scalar("Select Name from UsrInfo"))
        Assert.Equal("7 - RAMU", Scalar("Select Nme from UsrInfo"))
        Assert.Equal(Date.Now.ToShortDateString(), Scalar("Select DOE from UsrInfo"))
    End Sub

    <Fact>
    Public Sub NewDiscardsReadingOnNoAndKeepsAllOnCancel()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        Reading()
        ' Cancel leaves Prnt, Label2 and the sfl child window as they were.
        Answering(Sub() main.NewToolStripMenuItem.PerformClick(), Says(SavePrompt, DialogResult.Cancel))
        Assert.Equal(1L, Scalar("Select count(*) from Prnt"))
        Assert.Equal("9876543210", main.Label2.Text)
        Assert.Same(main, MyProject.Forms.sfl.MdiParent)

        ' No discards the reading, saves neither record nor client, then the client dialog comes
        ' back.
        Answering(Sub() main.NewToolStripMenuItem.PerformClick(), Says(SavePrompt, DialogResult.No), Closes())
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(0L, Scalar("Select count(*) from Cus_Record"))
        Assert.Equal(0L, Scalar("Select count(*) from UsrInfo"))
        Assert.Equal("", main.Label2.Text)
    End Sub

    <Fact>
    Public Sub ExitSavesOnYesAndEndsProgram()
        StartWithClient()
        Reading()
        Answering(Sub() MyProject.Forms.Mdi.ExitToolStripMenuItem.PerformClick(),
                  Says(SavePrompt, DialogResult.Yes),
                  Says("Record Saved.", DialogResult.OK))
        Assert.Equal(1L, Scalar("Select count(*) from Cus_Record where Mbl='9876543210'"))
        Assert.Equal("1 - RAM", Scalar("Select Nme from UsrInfo where MblNo='9876543210'"))
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        ' Exit with Yes saves as New does, then closes every form.
        Assert.Empty(Application.OpenForms.Cast(Of Form)())
    End Sub

    <Fact>
    Public Sub ExitStaysOnCancelAndDiscardsOnNo()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        Reading()
        Answering(Sub() main.ExitToolStripMenuItem.PerformClick(), Says(SavePrompt, DialogResult.Cancel))
        Assert.True(main.Visible)
        Assert.Equal(1L, Scalar("Select count(*) from Prnt"))
        ' Cancel kept the main window open. With No the program ends and nothing is saved.
        Answering(Sub() main.ExitToolStripMenuItem.PerformClick(), Says(SavePrompt, DialogResult.No))
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Equal(0L, Scalar("Select count(*) from Cus_Record"))
        Assert.Empty(Application.OpenForms.Cast(Of Form)())
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, 1L)>
    <InlineData(DialogResult.No, 0L)>
    Public Sub ClosingMainWindowAsksToSave(ByVal answer As DialogResult, ByVal saved As Long)
        StartWithClient()
        Reading()
        ' Answering checks that every answer was used, so only Yes adds the answer for the saved
        ' message.
        If answer = DialogResult.Yes Then
            Answering(Sub() MyProject.Forms.Mdi.Close(), Says(SavePrompt, answer), Says("Record Saved.", DialogResult.OK))
        Else
            Answering(Sub() MyProject.Forms.Mdi.Close(), Says(SavePrompt, answer))
        End If
        Assert.Equal(saved, Scalar("Select count(*) from Cus_Record"))
        Assert.Equal(saved, Scalar("Select count(*) from UsrInfo"))
        Assert.Equal(0L, Scalar("Select count(*) from Prnt"))
        Assert.Empty(Application.OpenForms.Cast(Of Form)())
    End Sub

    <Fact>
    Public Sub ClosingMainWindowRenumbersExistingClientAndAdvancesSerial()
        Scalar("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE) values('RAMU','7 - RAMU','9876543210','01/01/1900','01/01/2000')")
        StartWithClient()
        Reading()
        ' Unlike New, this path gives the existing client a new serial, 1, and moves BNme on to 2.
        Answering(Sub() MyProject.Forms.Mdi.Close(), Says(SavePrompt, DialogResult.Yes), Says("Record Saved.", DialogResult.OK))
        Assert.Equal("1 - RAM", Scalar("Select Nme from UsrInfo"))
        Assert.Equal(2L, Scalar("Select V from BNme where Id=1"))
    End Sub
End Class
