''' <summary>
''' The start form: it shows the main window, which shrinks it to nothing on Load and closes it,
''' ending the program, when the main window closes.
''' </summary>
Public Class Splsh
    Inherits System.Windows.Forms.Form

    Private Sub Splsh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mdi.Show()
    End Sub
End Class
