''' <summary>
''' Drives the main form with Enter and button clicks, then reads the result table back through
''' Rows. Each row holds the rate, then a coefficient and two amounts for Leibniz, and the same
''' three for Hoffman. Expected coefficients come from FormTest's own Leibniz and Hoffman sums.
''' Error cases answer the message box through ClickAnswering and check its text, and some first
''' capture RichTextBox1 to show that a rejected input leaves the earlier table as it was.
''' </summary>
Public Class CalculationTests
    Inherits FormTest

    <Fact>
    Public Sub LegalRateGivesOneRowOfCoefficientsAndAmounts()
        Enter("5000000", "10", "100", "5")
        ' Nothing means no message box opened, so the inputs passed every check.
        Assert.Null(ClickAnswering(Form.Button1))
        ' Worked amount: 5,000,000 × 7.7217349292 = 38,608,674.6, shown rounded as 38,608,675;
        ' with a 100 percent ratio the second amount equals the first.
        Assert.Equal({"5.0", "7.7217349292", "38,608,675", "38,608,675", "7.9449494755", "39,724,747", "39,724,747"}, Rows().Single())
    End Sub

    <Fact>
    Public Sub RateRangeGivesOneRowPerTenthOfAPercent()
        Enter("5000000", "10", "100", "5")
        Form.RadioButton2.Checked = True
        Form.TextRiritsuStr.Text = "2.0"
        Form.TextRiritsuEnd.Text = "3.0"
        Form.Button1.PerformClick()
        Dim table = Rows()
        ' Both ends are included: 2.0 to 3.0 in steps of 0.1 gives 11 rows.
        Assert.Equal(11, table.Length)
        Assert.Equal({"2.0", Format(Leibniz(10, 0.02), "0.0000000000")}, table.First().Take(2))
        Assert.Equal("3.0", table.Last()(0))
    End Sub

    <Fact>
    Public Sub RateRangeChecksShowTheirMessageAndLeaveTheTable()
        Enter("5000000", "10", "100", "5")
        Form.Button1.PerformClick()
        Dim table = Form.RichTextBox1.Text
        Form.RadioButton2.Checked = True
        ' The cases are a start above the end, an end beyond 10.0, and a non-numeric start.
        For Each range In {({"3.0", "2.0", "年間利率範囲の開始の値は終了の値より小さな値にして下さい。"}),
                           ({"0.1", "10.1", "年間利率を0.1から10.0の数字で指定して下さい。"}),
                           ({"a", "2.0", "年間利率を0.1から10.0の数字で指定して下さい。"})}
            Form.TextRiritsuStr.Text = range(0)
            Form.TextRiritsuEnd.Text = range(1)
            Assert.Equal(range(2), ClickAnswering(Form.Button1))
            Assert.Equal(table, Form.RichTextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub InputChecksShowTheirMessageAndRecomputeNothing()
        Enter("5000000", "10", "100", "5")
        Form.Button1.PerformClick()
        Dim table = Form.RichTextBox1.Text
        Enter("a", "10", "100", "4")
        Assert.Equal("基礎収入（平均年収）を数字で指定してください。", ClickAnswering(Form.Button1))
        Enter("5000000", "a", "100", "4")
        Assert.Equal("労働能力喪失期間を0から100の数字で指定してください。", ClickAnswering(Form.Button1))
        ' 101 is just past the accepted range of 0 to 100.
        Enter("5000000", "101", "100", "4")
        Assert.Equal("労働能力喪失期間を0から100の数字で指定してください。", ClickAnswering(Form.Button1))
        Enter("5000000", "10", "a", "4")
        Assert.Equal("労働能力喪失割合を0から100の間の数字で指定して下さい。", ClickAnswering(Form.Button1))
        Assert.Equal(table, Form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub MinorCountsTheYearsFromAge18()
        For Each percent In {"5", "10.2"}
            Dim interest = CDbl(percent) / 100
            Enter("5000000", "57", "50", percent)
            Form.Check18flg.Checked = True
            Form.TextNenrei.Text = "10"
            Form.Button1.PerformClick()
            Dim cells = Rows().Single()
            ' At age 10 the first 8 years fall before 18, so the expected coefficient is the
            ' 57-year sum minus the 8-year sum.
            Assert.Equal(Format(Leibniz(57, interest) - Leibniz(8, interest), "0.0000000000"), cells(1))
            Assert.Equal(Format(Hoffman(57, interest) - Hoffman(8, interest), "0.0000000000"), cells(4))
            ' The ratio is 50, so the second amount is half the first, within 1 to allow for
            ' rounding.
            Assert.InRange(CDec(cells(3)), CDec(cells(2)) / 2 - 1, CDec(cells(2)) / 2 + 1)
            Assert.InRange(CDec(cells(6)), CDec(cells(5)) / 2 - 1, CDec(cells(5)) / 2 + 1)
        Next
    End Sub

    <Fact>
    Public Sub MinorAgeChecksShowTheirMessage()
        Enter("5000000", "57", "100", "5")
        Form.Check18flg.Checked = True
        ' An empty age and 18 are both rejected.
        For Each age In {"", "18"}
            Form.TextNenrei.Text = age
            Assert.Equal("18歳未満の場合の年齢は0から17の数字で指定して下さい。", ClickAnswering(Form.Button1))
        Next
        Assert.Empty(Rows())
    End Sub

End Class
