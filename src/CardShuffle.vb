' PLACEHOLDER: its own issue writes this form.
Public Class CardShuffle
    Inherits System.Windows.Forms.Form
    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
    Friend WithEvents Qsn As New System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As New System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As New System.Windows.Forms.Label
    Friend WithEvents Label4 As New System.Windows.Forms.Label
    Friend WithEvents Label5 As New System.Windows.Forms.Label
    Friend WithEvents Panel1 As New System.Windows.Forms.Panel
    Friend WithEvents Button3 As New System.Windows.Forms.Button
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Public Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
