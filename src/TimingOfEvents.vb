''' <summary>
''' Timing Of Events: the screen of the hidden "Timing Of Events" menu item. It has only the deck of
''' sfl, and PPisces_Click, which Mdi runs on it, shuffles the deck as sfl does.
''' </summary>
Public Class TimingOfEvents
    Inherits sfl

    Public Sub PPisces_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button1_Click(sender, e)
    End Sub
End Class
