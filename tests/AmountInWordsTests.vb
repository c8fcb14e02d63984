Public Class AmountInWordsTests
    <Fact>
    Public Sub SaysTheAmountInCroreLakhThousandAndHundred()
        Assert.Equal("Rupees Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine Only", AmountInWords(123456789))
        Assert.Equal("Rupees Zero Only", AmountInWords(0))
    End Sub
End Class
