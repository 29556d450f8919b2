''' <summary>
''' The Manual Feed screen. Manual Feed is switched back to Auto Shuffle in this version
''' (UserInformation.ComboBox2), so it is never offered and stays a plain form.
''' </summary>
Public Class MnulCrd2
    Inherits System.Windows.Forms.Form
End Class
