Imports System.Reflection

''' <summary>
''' The client-details dialog (UserInformation) and the language chosen in it.
''' </summary>
Public Class ClientTests
    Inherits ProgramTest

    ''' <summary>
    ''' Tests pass this text to Says as the exact message of the box answered with OK once Save and
    ''' Proceed goes on, so it must match the program's text character for character.
    ''' </summary>
    Friend Const Demo As String = "This Is A Demo Version, So Every Time You'll Get Same Results."

    ''' <summary>
    ''' Types keys into a box as a user would: each key goes through the box's KeyPress handlers and,
    ''' unless a handler refuses it, lands in place of the selected text or at the end.
    ''' </summary>
    Friend Shared Sub Typing(ByVal box As Control, ByVal keys As String)
        ' OnKeyPress is protected on Control, so it is reached by reflection; invoking it raises
        ' KeyPress, which runs the handlers attached to box, such as the one that upper-cases
        ' txtName.
        Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each key As Char In keys
            Dim e As New KeyPressEventArgs(key)
            onKeyPress.Invoke(box, New Object() {e})
            ' A handler that sets Handled refuses the key, and then nothing is inserted, as a real
            ' text box would drop it.
            If e.Handled Then Continue For
            Dim text As String = box.Text
            ' Control has no SelectionStart or SelectionLength, so they are read late-bound; a box
            ' without them makes CallByName throw.
            Dim start As Integer = CallByName(box, "SelectionStart", CallType.Get)
            Dim length As Integer = CallByName(box, "SelectionLength", CallType.Get)
            ' With no selection the key goes at the end, not at the caret: "ab" with start 0 and
            ' length 0 gives start 2 and "ab" plus the key. With "abc", start 1, length 1 and key
            ' x, the result is "axc".
            If length = 0 Then start = text.Length
            ' e.KeyChar is inserted rather than key, so a handler's replacement is what lands, for
            ' example ScsOtrQ turning a straight apostrophe into ’.
            box.Text = text.Substring(0, start) & e.KeyChar & text.Substring(start + length)
        Next
    End Sub

    ''' <summary>
    ''' An answer for the client-details dialog: enters a client and presses a button.
    ''' </summary>
    Friend Shared Function Enters(ByVal name As String, ByVal mobile As String, ByVal button As Func(Of UserInformation, Button)) As Action(Of Form)
        ' The dialog arrives as a Form and is narrowed to UserInformation implicitly; any other
        ' form makes the assignment throw InvalidCastException.
        Return Sub(dialog)
                   Dim details As UserInformation = dialog
                   details.txtName.Text = name
                   details.txtMbl.Text = mobile
                   ' The caller picks the button, as in Function(d) d.btnSvePrcd; PerformClick
                   ' runs its Click handlers as a user's click does.
                   button(details).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Proceeding without saving hands the client to Mdi and opens sfl as its MDI child, yet stores
    ''' no UsrInfo row.
    ''' </summary>
    <Fact>
    Public Sub ProceedPutsClientIntoMainWindowAndOpensShuffle()
        StartWithClient()
        Dim main As Mdi = MyProject.Forms.Mdi
        Assert.EndsWith("- [RAM]", main.Text)
        Assert.Equal("9876543210", main.Label2.Text)
        Assert.Equal("9876543210", main.Label3.Text)
        Assert.Equal("9876543210", main.Mbl.Text)
        Assert.Equal("RAM", main.Nme.Text)
        Assert.Equal(New Date(1900, 1, 1), main.txtd.Value.Date)
        Assert.Equal(New Date(1900, 1, 1).ToShortDateString(), main.Label11.Text)
        Assert.Same(main, MyProject.Forms.sfl.MdiParent)
        Assert.Empty(Application.OpenForms.OfType(Of UserInformation)())
        ' SQLite returns integers as Long, so counts and serials are expected as 0L, 2L and so on;
        ' an Integer would not be equal to them.
        Assert.Equal(0L, Scalar("Select count(*) from UsrInfo"))
    End Sub

    <Fact>
    Public Sub NameIsUpperCasedAsTyped()
        ' The name is keyed in lower and mixed case through Typing, so only txtName's KeyPress
        ' handler can explain the upper-cased result.
        Dim typed As String = Nothing
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Sub(dialog)
                      Dim details As UserInformation = dialog
                      Typing(details.txtName, "ram Das")
                      typed = details.txtName.Text
                      details.Button1.PerformClick()
                  End Sub)
        Assert.Equal("RAM DAS", typed)
        Assert.Empty(Application.OpenForms.OfType(Of UserInformation)())
    End Sub

    ''' <summary>
    ''' Each of the three buttons runs the same mobile check.
    ''' </summary>
    <Theory>
    <InlineData("btnSvePrcd")>
    <InlineData("btnPcd")>
    <InlineData("BtnSve")>
    Public Sub MobileNumberIsRefused(ByVal button As String)
        ' Blank, then non-digit, then short input give the three message boxes in the order listed
        ' below. The last box is answered No, so the dialog must still be visible before Button1
        ' closes it.
        Dim stayed As Boolean
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Sub(dialog)
                      Dim details As UserInformation = dialog
                      Dim press As Button = details.Controls.Find(button, True)(0)
                      details.txtName.Text = "RAM"
                      ' Spaces alone count as a missing number, not as an invalid one.
                      details.txtMbl.Text = "   "
                      press.PerformClick()
                      details.txtMbl.Text = "98765x4321"
                      press.PerformClick()
                      details.txtMbl.Text = "98765"
                      press.PerformClick()
                      stayed = details.Visible
                      details.Button1.PerformClick()
                  End Sub,
                  Says("        Mobile No. Must Be Required !", DialogResult.OK),
                  Says("        Mobile No. Is Not Valid !", DialogResult.OK),
                  Says("        Do You Want To Proceed?", DialogResult.No))
        Assert.True(stayed)
        ' A refused number leaves Mdi's Label2 empty and adds no UsrInfo row.
        Assert.Equal("", MyProject.Forms.Mdi.Label2.Text)
        Assert.Equal(0L, Scalar("Select count(*) from UsrInfo"))
    End Sub

    <Fact>
    Public Sub ShortNumberGoesOnOnlyOnYes()
        ' A five-digit number is accepted only when the proceed question is answered Yes.
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Enters("RAM", "98765", Function(d) d.btnSvePrcd),
                  Says("        Do You Want To Proceed?", DialogResult.Yes),
                  Says(Demo, DialogResult.OK))
        Assert.Equal("98765", MyProject.Forms.Mdi.Label2.Text)
        ' Nme is stored as the serial from BNme, then " - ", then the name.
        Assert.Equal("1 - RAM", Scalar("Select Nme from UsrInfo where MblNo='98765'"))
    End Sub

    <Fact>
    Public Sub SaveStoresNewClientThenUpdatesIt()
        ' BtnSve keeps the dialog open and clears txtMbl, so the same number is typed again for
        ' the second save.
        Dim cleared As String = Nothing, first As Object = Nothing, serial As Object = Nothing, stayed As Boolean
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Sub(dialog)
                      Dim details As UserInformation = dialog
                      details.txtName.Text = "RAM"
                      details.txtMbl.Text = "09876543210"
                      details.BtnSve.PerformClick()
                      cleared = details.txtMbl.Text
                      first = Scalar("Select Nme from UsrInfo")
                      serial = Scalar("Select V from BNme where Id=1")
                      details.txtName.Text = "RAMA"
                      details.txtMbl.Text = "09876543210"
                      details.BtnSve.PerformClick()
                      stayed = details.Visible
                      details.Button1.PerformClick()
                  End Sub,
                  Says("            Successfully Saved.", DialogResult.OK),
                  Says("          Successfully Updated.", DialogResult.OK))
        Assert.Equal("", cleared)
        Assert.Equal("1 - RAM", first)
        ' The first save takes serial 1 and leaves V at 2. The update of the same mobile takes
        ' serial 2, giving "2 - RAMA" and V 3, and still keeps one row.
        Assert.Equal(2L, serial)
        Assert.True(stayed)
        Assert.Equal(1L, Scalar("Select count(*) from UsrInfo"))
        Assert.Equal("2 - RAMA", Scalar("Select Nme from UsrInfo where MblNo='09876543210'"))
        Assert.Equal("RAMA", Scalar("Select Name from UsrInfo"))
        Assert.Equal(3L, Scalar("Select V from BNme where Id=1"))
        ' Saving alone never hands the client to Mdi.
        Assert.Equal("", MyProject.Forms.Mdi.Label2.Text)
    End Sub

    <Fact>
    Public Sub SaveAndProceedStoresClientAndOpensNamedScreen()
        ' The first dialog is dismissed, then the Your Diety menu item reopens it, so Save and
        ' Proceed opens Dieties instead of sfl.
        Answering(Sub() MyProject.Forms.Splsh.Show(), Sub(dialog) CType(dialog, UserInformation).Button1.PerformClick())
        Dim main As Mdi = MyProject.Forms.Mdi
        main.YourDietyToolStripMenuItem.PerformClick()
        Dim details As UserInformation = MyProject.Forms.UserInformation
        Assert.True(details.Visible)
        details.txtName.Text = "RAM"
        details.txtMbl.Text = "9876543210"
        Answering(Sub() details.btnSvePrcd.PerformClick(), Says(Demo, DialogResult.OK))
        Assert.Equal("1 - RAM", Scalar("Select Nme from UsrInfo where MblNo='9876543210'"))
        Assert.Equal(2L, Scalar("Select V from BNme where Id=1"))
        Assert.Equal("9876543210", main.Label2.Text)
        Assert.Equal("RAM", main.Nme.Text)
        Assert.True(MyProject.Forms.Dieties.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of UserInformation)())
    End Sub

    <Fact>
    Public Sub SaveAndProceedUpdatesExistingClientKeepingItsSerial()
        ' A seeded row with serial 7 shows how Save and Proceed updates: Name and DOE change,
        ' while Nme keeps its serial and BNme's V stays 1. This differs from BtnSve, which
        ' renumbers.
        Scalar("Insert into UsrInfo(Name,Nme,MblNo,DOB,DOE) values('RAM','7 - RAM','9876543210','01/01/1900','01/01/2000')")
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Enters("RAMA", "9876543210", Function(d) d.btnSvePrcd),
                  Says(Demo, DialogResult.OK))
        Assert.Equal(1L, Scalar("Select count(*) from UsrInfo"))
        Assert.Equal("RAMA", Scalar("Select Name from UsrInfo"))
        Assert.Equal("7 - RAM", Scalar("Select Nme from UsrInfo"))
        Assert.Equal(Date.Now.ToShortDateString(), Scalar("Select DOE from UsrInfo"))
        Assert.Equal(1L, Scalar("Select V from BNme where Id=1"))
        Assert.Same(MyProject.Forms.Mdi, MyProject.Forms.sfl.MdiParent)
        Assert.Empty(Application.OpenForms.OfType(Of UserInformation)())
    End Sub

    <Fact>
    Public Sub HindiChosenInDialogReloadsMenusAndIsReadOnNextStart()
        ' The language chosen in the dialog is written to Lng row 1 and reloads Mdi's question and
        ' relation menus, with the FS Hindi font, from the H tables.
        StartWithClient("Hindi")
        Dim main As Mdi = MyProject.Forms.Mdi
        Assert.Equal("Hindi", Scalar("Select Lang from Lng where id=1"))
        Assert.True(main.Hin.Checked)
        Assert.Equal("Hindi", main.Label10.Text)
        Assert.Equal(Scalar("Select Q from QuesH where ID=1"), main.q1.Text)
        Assert.Equal(Scalar("Select Q from QuesH where ID=12"), main.q12.Text)
        Assert.Equal("FS Hindi", main.q1.Font.OriginalFontName)
        Assert.Contains(Scalar("Select Q from QuesH where ID=12"), MyProject.Forms.CardShuffle.ComboBox1.Items.Cast(Of Object)())
        Assert.Equal(12, MyProject.Forms.CardShuffle.ComboBox1.Items.Count)
        Assert.Equal(Scalar("Select RltnWth from RltnshpH order by RltnWth"), main.ToolStripComboBox1.Items(0))
        Assert.Equal("FS Hindi", main.ToolStripComboBox1.Font.OriginalFontName)

        ' Clearing these default instances makes the next access build fresh forms, so showing
        ' Splsh again acts as a new start that reads Lng.
        main.Close()
        MyProject.Forms.Mdi = Nothing
        MyProject.Forms.Splsh = Nothing
        MyProject.Forms.CardShuffle = Nothing
        Dim language As String = Nothing
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Sub(dialog)
                      ' The dialog's language box comes up already set from the stored language;
                      ' closing it without proceeding still leaves Mdi in Hindi.
                      language = CType(dialog, UserInformation).ComboBox1.Text
                      dialog.Close()
                  End Sub)
        Assert.Equal("Hindi", language)
        Assert.True(MyProject.Forms.Mdi.Hin.Checked)
        Assert.Equal(Scalar("Select Q from QuesH where ID=1"), MyProject.Forms.Mdi.q1.Text)
    End Sub

    <Fact>
    Public Sub EnglishChosenAfterHindiReloadsEnglishMenus()
        StartWithClient("Hindi")
        ' The New menu item reopens the dialog, and choosing English there switches the menus back
        ' to the English tables, Tahoma font and Rltnshp.
        Answering(Sub() MyProject.Forms.Mdi.NewToolStripMenuItem.PerformClick(),
                  Sub(dialog)
                      CType(dialog, UserInformation).ComboBox1.Text = "English"
                      dialog.Close()
                  End Sub)
        Dim main As Mdi = MyProject.Forms.Mdi
        Assert.Equal("English", Scalar("Select Lang from Lng where id=1"))
        Assert.True(main.Eng.Checked)
        Assert.Equal(Scalar("Select Q from Ques where ID=1"), main.q1.Text)
        Assert.Equal("Tahoma", main.q1.Font.OriginalFontName)
        Assert.Equal(12, MyProject.Forms.CardShuffle.ComboBox1.Items.Count)
        Assert.Equal(Scalar("Select RltnWth from Rltnshp order by RltnWth"), main.ToolStripComboBox1.Items(0))
    End Sub
End Class
