' PLACEHOLDER: its own issue writes this form.
Public Class sfl
    Inherits System.Windows.Forms.Form
End Class
