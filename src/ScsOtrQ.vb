' PLACEHOLDER: its own issue writes this form.
Public Class ScsOtrQ
    Inherits System.Windows.Forms.Form
    Friend WithEvents RichTextBox1 As New System.Windows.Forms.RichTextBox
End Class
