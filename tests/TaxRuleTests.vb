' The trade tax core (Gewsteuer1) and Module1's rounding.
Public Class TaxRuleTests

    ''' <summary>
    ''' Runs the tax core with the second argument fixed at 1 and a Hebesatz of "400", then returns
    ''' the tax, Messbetrag, usable loss and trade income the call leaves in the four locals.
    ''' </summary>
    Private Function Tax(ByVal year As Integer, ByVal income As String, ByVal rechtsform As Integer, ByVal method As Integer, ByVal eür As Integer, Optional ByVal loss As Double = 0) As Double()
        Dim steuer, messbetrag, nutzbar, ertrag As Double
        Gewerbesteuer.Gewsteuer1.Gewsteuer(year, 1, income, "400", rechtsform, steuer, loss, messbetrag, ertrag, method, eür, nutzbar)
        Return {steuer, messbetrag, nutzbar, ertrag}
    End Function

    ''' <summary>
    ''' Only as many values as expected holds are compared, so a three-value array leaves the trade
    ''' income unchecked.
    ''' </summary>
    Private Sub AssertTax(ByVal expected As Double(), ByVal actual As Double())
        For i As Integer = 0 To expected.Length - 1
            Assert.Equal(expected(i), actual(i), 6)
        Next
    End Sub

    <Fact>
    Sub From2008TheRateIsFlatWithTheAllowanceForPersonenunternehmen()
        ' The trade income after the allowance comes back too.
        AssertTax({10570.0, 2642.5, 0.0, 75500.0}, Tax(2016, "100000", 2, 0, 0))
        ' With no allowance, 3.5 % of 100000 gives 3500, and at 400 % the tax is 14000.
        AssertTax({14000.0, 3500.0, 0.0}, Tax(2016, "100000", 1, 0, 0))
    End Sub

    <Fact>
    Sub Before2008PersonenunternehmenPayInSteps()
        ' 84500 - 24500 = 60000: 1200 + 12000 x 5 % = 1800.
        AssertTax({7200.0, 1800.0, 0.0}, Tax(2007, "84500", 2, 0, 1))
        ' 20000 is below the 24500 allowance, so nothing is owed.
        AssertTax({0.0, 0.0, 0.0}, Tax(2007, "20000", 2, 0, 1))
    End Sub

    <Fact>
    Sub Before2008TheDivisorMethodDeductsTheTaxFromItsOwnBase()
        ' A Messbetrag of 4165 at 400 % gives 16660.
        AssertTax({16660.0, 4165.0, 0.0}, Tax(2007, "100000", 1, 0, 0))
        ' The 5/6 method instead: 5000 x 4 x 5/6.
        AssertTax({16667.0, 5000.0, 0.0}, Tax(2007, "100000", 1, 1, 0))
    End Sub

    <Fact>
    Sub LossesAboveAMillionCountOnlyInPartFrom2004()
        ' 1,000,000 + 60 % of 2,000,000.
        AssertTax({112000.0, 28000.0, 2200000.0}, Tax(2016, "3000000", 1, 0, 0, 5000000))
        ' 3000000 minus 2200000 is 800000, which gives 28000 and 112000. In 2003 the loss covers
        ' the whole 3000000.
        AssertTax({0.0, 0.0, 3000000.0}, Tax(2003, "3000000", 1, 0, 1, 5000000))
    End Sub

    <Fact>
    Sub RoundingRules()
        Dim zahl As Double = 1234.5
        ' Rounds in place: 1234.5 to zero places becomes 1235.
        Gewerbesteuer.Module1.runden(zahl, 0)
        Assert.Equal(1235.0, zahl)
        zahl = 12999
        ' ALrunden rounds down to whole thousands, so 12999 becomes 12000.
        Gewerbesteuer.Module1.ALrunden(zahl)
        Assert.Equal(12000.0, zahl)
    End Sub
End Class
