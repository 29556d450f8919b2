' PLACEHOLDER: its own issue writes this form.
Public Class FWk
    Inherits System.Windows.Forms.Form
    Friend WithEvents Label4 As New System.Windows.Forms.Label
    Friend WithEvents Label5 As New System.Windows.Forms.Label
    Friend WithEvents Panel1 As New System.Windows.Forms.Panel
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
