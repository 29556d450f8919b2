''' <summary>
''' What the later reading screens share: the client's sun sign on the deck and the card picture
''' brought to the front.
''' </summary>
Module Deck
    ''' <summary>
    ''' Brings the picture of the sun sign of the client's date of birth (Mdi.txtd), one of the
    ''' screen's PAries..PPisces, to the front, and writes its name in sign when the screen has one.
    ''' A day past its month's last day of the earlier sign belongs to the next sign: 19 January
    ''' gives Capricorn and 20 January gives Aquarius.
    ''' </summary>
    Sub ShowSunSign(ByVal screen As Form, ByVal sign As Label)
        Dim names() As String = {"Capricorn", "Aquarius", "pisces", "Aries", "Taurus", "Gemini", "Cancer", "Leo", "Virgo", "Libra", "Scorpio", "Sagittarius"}
        Dim pictures() As String = {"PCapricorn", "PAquarius", "PPisces", "PAries", "PTaurus", "PGemini", "PCancer", "PLeo", "PVirgo", "PLibra", "PScorpio", "PSagittarius"}
        Dim lastDays() As Integer = {19, 18, 20, 20, 20, 20, 20, 21, 22, 22, 22, 20}
        Dim m As Integer = Mdi.txtd.Value.Month - 1
        If Mdi.txtd.Value.Day > lastDays(m) Then m = (m + 1) Mod 12
        If sign IsNot Nothing Then sign.Text = names(m)
        screen.Controls.Find(pictures(m), True)(0).BringToFront()
    End Sub

    ''' <summary>
    ''' Brings card n, the screen's picture Pn, to the front; a number it has no picture for
    ''' changes nothing.
    ''' </summary>
    Sub ShowCard(ByVal screen As Form, ByVal n As Integer)
        Dim found() As Control = screen.Controls.Find("P" & n, True)
        If found.Length > 0 Then found(0).BringToFront()
    End Sub
End Module
