' PLACEHOLDER: its own issue writes this form.
Public Class AboutUs
    Inherits System.Windows.Forms.Form
End Class
