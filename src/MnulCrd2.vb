' PLACEHOLDER: its own issue writes this form.
Public Class MnulCrd2
    Inherits System.Windows.Forms.Form
End Class
