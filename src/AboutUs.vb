''' <summary>
''' About Us: the program's name, read from the main window's title, and a close button.
''' </summary>
Public Class AboutUs

    Private Sub AboutUs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title ends in " - [client name]" once a client is entered; only the name before it
        ' is shown.
        Label1.Text = Split(Mdi.Text, " - [")(0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
