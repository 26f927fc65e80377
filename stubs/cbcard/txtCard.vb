' Stand-in for the cbcard.net library, which talks to the card that holds the account store.
' No registry serves it and the card is a device, so the card's text is kept in one plain file,
' card.txt beside the running program: what SaveToCard writes is what LoadFromCard returns.
Public Module txtCard
    Private ReadOnly cardFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "card.txt")

    Public Sub initCard()
        If Not IO.File.Exists(cardFile) Then IO.File.WriteAllText(cardFile, "")
    End Sub

    ' The card's own library takes a flag here; the file has nothing it could change.
    Public Function LoadFromCard(ByVal flag As Boolean) As String
        If Not IO.File.Exists(cardFile) Then Return ""
        Return IO.File.ReadAllText(cardFile)
    End Function

    Public Sub SaveToCard(ByVal text As String)
        IO.File.WriteAllText(cardFile, text)
    End Sub
End Module
