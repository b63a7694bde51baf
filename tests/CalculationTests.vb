Public Class CalculationTests
    Inherits FormTest

    <Fact>
    Public Sub LegalRateGivesOneRowOfCoefficientsAndAmounts()
        Enter("5000000", "10", "100", "5")
        Assert.Null(ClickAnswering(Form.Button1))
        Assert.Equal({"5.0", "7.7217349292", "38,608,675", "38,608,675", "7.9449494755", "39,724,747", "39,724,747"}, Rows().Single())
    End Sub

End Class
