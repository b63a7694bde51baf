''' <summary>
''' Computes lost-earnings figures from an annual base income, a loss period in years and a loss
''' ratio, using Leibniz (compound discount) and new Hoffman (simple discount) coefficients over a
''' range of annual interest rates, and shows them as a text table that can be printed. A
''' calculation runs initialize to fill lookup tables, nyuryokucheck to read and validate the text
''' boxes into form fields, then rKeisan and hKeisan to fill coefficient and earnings tables for
''' every period and rate column, after which keisanHyouji writes the selected row into
''' RichTextBox1. All state lives in form-level arrays shared by these methods, so rKeisan and
''' hKeisan must run after nyuryokucheck has set the income, period and ratio. Printing reuses the
''' displayed text and lays it out page by page in pd_PrintPage.
''' </summary>
Public Class Form1

    'ライプニッツ係数用
    Dim leibnitzFlg As Boolean
    'ホフマン係数用
    Dim hoffmanFlg As Boolean


    ''' <summary>
    ''' Base annual income in yen, set by nyuryokucheck and multiplied into every earnings cell.
    ''' </summary>
    Dim nenshu As Decimal
    ''' <summary>
    ''' Age under 18; nyuryokucheck updates it only while Check18flg is checked, and it then selects
    ''' the row of the under-18 tables.
    ''' </summary>
    Dim nenrei As Integer
    Dim shurouKanouNensu As Integer

    ''' <summary>
    ''' Zeroed by initialize at the start of each calculation.
    ''' </summary>
    Dim rKeisu(100) As Double
    Dim hKeisu(100) As Double
    Dim rKeisu1(100) As Double
    Dim hKeisu1(100) As Double

    'ライプニッツ係数
    '年度ごとのライプニッツ係数

    Dim leibnitzKeisu(100, 101) As Double

    ''' <summary>
    ''' For this and leibnitzKeisu the row is the period in years (0 to 100) and column n stands for
    ''' an annual rate of (n + 1) / 10 percent, so column 29 is 3.0 percent.
    ''' </summary>
    Dim hoffmanKeisu(100, 101) As Double


    ''' <summary>
    ''' Row is the age 0 to 17 and columns are as in leibnitzKeisu; each cell is the coefficient for
    ''' the loss period minus the coefficient for the years left until age 18.
    ''' </summary>
    Dim leibnitzKeisu1(17, 101) As Double

    Dim hoffmanKeisu1(17, 101) As Double

    Dim shurouKanouNen As Integer
    Dim nenri As Double

    ''' <summary>
    ''' Start and end of the rate range in percent, e.g. 2.5 to 3.0.
    ''' </summary>
    Dim riritsuStr As Double
    Dim riritsuEnd As Double
    ''' <summary>
    ''' Column indices for the rate range, derived as rate * 10 - 1.
    ''' </summary>
    Dim sRitsu As Integer
    Dim eRitsu As Integer

    ''' <summary>
    ''' Income times the Leibniz coefficient per period and rate column; the _2 table also
    ''' multiplies by the loss ratio.
    ''' </summary>
    Dim rIshitsuRieki(100, 101) As Decimal
    Dim rIshitsuRieki_2(100, 101) As Decimal

    ''' <summary>
    ''' Under-18 earnings by age and rate column; their loss-ratio product is computed inline when
    ''' displaying.
    ''' </summary>
    Dim rIshitsuRieki1(17, 101) As Decimal

    Dim hIshitsuRieki(100, 101) As Decimal
    Dim hIshitsuRieki_2(100, 101) As Decimal
    Dim hIshitsuRieki1(17, 101) As Decimal

    ''' <summary>
    ''' Age-indexed tables filled by initialize; keisanHyouji reads the Leibniz one at nenrei.
    ''' </summary>
    Dim rShurouKanouNensu(101) As Integer
    Dim rShurouKanouNensu1(17) As Integer

    Dim hShurouKanouNensu(101) As Integer
    Dim hShurouKanouNensu1(17) As Integer

    ''' <summary>
    ''' Age-indexed tables filled by initialize with identical values.
    ''' </summary>
    Dim r18Index(17) As Integer
    Dim h18Index(17) As Integer

    Dim yushokuNensu As Integer
    ''' <summary>
    ''' Loss ratio as a fraction: an entry of 35 is stored as 0.35.
    ''' </summary>
    Dim rodoryokuSoshitWariai As Double

    ''' <summary>
    ''' False until the first Button1 click; the print button checks it to run a calculation first
    ''' when none has been shown.
    ''' </summary>
    Dim keisanFlg As Boolean

#Region "印刷用変数"
    ''' <summary>
    ''' printingPosition is the index of the next character to print; pd_PrintPage advances it
    ''' across pages and resets it to 0 after the last page.
    ''' </summary>
    Dim printingText As String
    Dim printingPosition As Integer
    Dim printFont As System.Drawing.Font
#End Region

    ''' <summary>
    ''' Runs a calculation and display, then marks that one has run so printing does not recompute.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        keisanFlg = False

        keisanHyouji()

        keisanFlg = True

    End Sub

    ''' <summary>
    ''' Rebuilds all tables and rewrites RichTextBox1 from scratch; when nyuryokucheck reports an
    ''' error its message box has already been shown and the previous table text stays in place.
    ''' </summary>
    Private Sub keisanHyouji()


        Call initialize()

        If nyuryokucheck() Then Exit Sub

        ' nenrei holds 0 here unless Check18flg was checked in this or an earlier run.
        shurouKanouNen = rShurouKanouNensu(nenrei)

        ' Percent to table column: 3.0 gives 3.0 * 10 - 1 = 29, and rKeisan uses rate (29 + 1) /
        ' 1000 = 0.03 for that column; 0.1 maps to column 0 and 10.0 to column 99.
        sRitsu = CInt(riritsuStr * 10 - 1)
        eRitsu = CInt(riritsuEnd * 10 - 1)

        Call rKeisan()
        Call hKeisan()

        RichTextBox1.Text = "　逸失利益計算　ライプニッツ係数、新ホフマン係数と逸失利益" & vbNewLine
        RichTextBox1.Text = RichTextBox1.Text & "　（基礎収入（平均年収）: " & Format(nenshu, "#,0") & " 円　　労働能力喪失期間: " & Format(yushokuNensu, "0") & " 年 　労働能力喪失割合: " & Format(rodoryokuSoshitWariai * 100, "0") & " ％）" & vbNewLine

        If Check18flg.Checked = True Then
            RichTextBox1.Text = RichTextBox1.Text & "18歳未満で、年齢が " & Format(nenrei, "0") & " 歳"
        End If
        RichTextBox1.Text = RichTextBox1.Text & vbNewLine

        RichTextBox1.Text = RichTextBox1.Text & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　" & "逸失利益( )内は労働能力喪失割合を掛けた値" & vbNewLine

        RichTextBox1.Text = RichTextBox1.Text & "　利率　ライプニッツ係数 　 逸失利益(円）" & "　　　　　　　　　　" & "    　新ホフマン係数　 逸失利益（円）　 " & vbNewLine

        ' Without the under-18 option the row is the loss period; with it the row is the age in
        ' the under-18 tables, where the period is already folded into the coefficient.
        If Check18flg.Checked = False Then
            For r = sRitsu To eRitsu

                ' Each column is labelled back as r / 10 + 0.1 (column 29 shows 3.0); the
                ' String.Format alignment pads each formatted value to a fixed width so the
                ' columns line up.
                RichTextBox1.Text = RichTextBox1.Text & "　　" & String.Format("{0,4:@}", Format(r / 10 + 0.1, "0.0")) & "　" & String.Format("{0,13:@}", Format(leibnitzKeisu(yushokuNensu, r), "#0.0000000000")) & " " & String.Format("{0,14:@}", Format(rIshitsuRieki(yushokuNensu, r), "00,0")) & " ( " & String.Format("{0,14:@}", Format(rIshitsuRieki_2(yushokuNensu, r), "00,0")) & " )"
                RichTextBox1.Text = RichTextBox1.Text & "　　　" & String.Format("{0,13:@}", Format(hoffmanKeisu(yushokuNensu, r), "#0.0000000000")) & "　" & String.Format("{0,14:@}", Format(hIshitsuRieki(yushokuNensu, r), "00,0")) & " (　" & String.Format("{0,14:@}", Format(hIshitsuRieki_2(yushokuNensu, r), "00,0")) & " )"

                RichTextBox1.Text = RichTextBox1.Text & vbNewLine
            Next
        Else
            For r = sRitsu To eRitsu

                ' The bracketed figure is computed here from the under-18 earnings and the loss
                ' ratio, as there is no ratio-applied table by age.
                RichTextBox1.Text = RichTextBox1.Text & "　　" & String.Format("{0,4:@}", Format(r / 10 + 0.1, "0.0")) & "　" & String.Format("{0,13:@}", Format(leibnitzKeisu1(nenrei, r), "#0.0000000000")) & " " & String.Format("{0,14:@}", Format(rIshitsuRieki1(nenrei, r), "00,0")) & " ( " & String.Format("{0,14:@}", Format(CDec(rIshitsuRieki1(nenrei, r) * rodoryokuSoshitWariai), "00,0")) & " )"
                RichTextBox1.Text = RichTextBox1.Text & "　　　" & String.Format("{0,13:@}", Format(hoffmanKeisu1(nenrei, r), "#0.0000000000")) & "　" & String.Format("{0,14:@}", Format(hIshitsuRieki1(nenrei, r), "00,0")) & " (　" & String.Format("{0,14:@}", Format(CDec(hIshitsuRieki1(nenrei, r) * rodoryokuSoshitWariai), "00,0")) & " )"

                RichTextBox1.Text = RichTextBox1.Text & vbNewLine
            Next

        End If


    End Sub
    ''' <summary>
    ''' Reads the input boxes into form fields in a fixed order and returns True as soon as one is
    ''' invalid, after showing a message; False means every field used by rKeisan, hKeisan and the
    ''' display has been set. Fields read before the failing box keep their new values.
    ''' </summary>
    Private Function nyuryokucheck() As Boolean

        If IsNumeric(TextNenshu.Text) Then
            nenshu = CDec(TextNenshu.Text)
        Else
            MsgBox("基礎収入（平均年収）を数字で指定してください。")
            Return True
        End If

        ' The period is a row index of the 0..100 tables.
        If IsNumeric(TextYushokuNensu.Text) AndAlso (CDbl(TextYushokuNensu.Text) >= 0 And CDbl(TextYushokuNensu.Text) <= 100) Then
            ' CInt rounds a fractional period to a whole number of years, using banker's rounding
            ' for halves.
            yushokuNensu = CInt(TextYushokuNensu.Text)
        Else
            MsgBox("労働能力喪失期間を0から100の数字で指定してください。")
            Return True
        End If

        If IsNumeric(TextRodoryokuSoshitWariai.Text) Then
            ' The percentage is divided by 100, so 35 becomes 0.35.
            rodoryokuSoshitWariai = CDbl(TextRodoryokuSoshitWariai.Text) / 100
        Else
            MsgBox("労働能力喪失割合を0から100の間の数字で指定して下さい。")
            Return True
        End If

        ' With the legal-rate option the range collapses to the single rate in TextHouteiRiritsu,
        ' so one table row is shown.
        If RadioRitsu5.Checked Then
            riritsuStr = CDbl(TextHouteiRiritsu.Text)
            riritsuEnd = CDbl(TextHouteiRiritsu.Text)
        Else
            If IsNumeric(TextRiritsuStr.Text) And IsNumeric(TextRiritsuEnd.Text) Then

                ' The 0.1 to 10 bounds keep the derived column index within 0 to 99, inside the 0
                ' to 101 columns of the tables.
                If IsNumeric(TextRiritsuStr.Text) And (CDbl(TextRiritsuStr.Text) >= 0.1 And CDbl(TextRiritsuStr.Text) <= 10) Then
                    riritsuStr = CDbl(TextRiritsuStr.Text)
                Else
                    MsgBox("年間利率を0.1から10.0の数字で指定して下さい。")
                    Return True
                End If

                If IsNumeric(TextRiritsuEnd.Text) And (CDbl(TextRiritsuEnd.Text) >= 0.1 And CDbl(TextRiritsuEnd.Text) <= 10) Then
                    riritsuEnd = CDbl(TextRiritsuEnd.Text)
                Else
                    MsgBox("年間利率を0.1から10.0の数字で指定して下さい。")
                    Return True
                End If
                ' Equal start and end values pass and give a single row.
                If riritsuStr > riritsuEnd Then
                    MsgBox("年間利率範囲の開始の値は終了の値より小さな値にして下さい。")
                    Return True
                End If
            Else
                MsgBox("年間利率を0.1から10.0の数字で指定して下さい。")
                Return True
            End If
        End If

        If Check18flg.Checked Then
            ' Empty text is rejected separately with the same message.
            If TextNenrei.Text = "" Then
                MsgBox("18歳未満の場合の年齢は0から17の数字で指定して下さい。")
                Return True
            ElseIf IsNumeric(TextNenrei.Text) AndAlso (CInt(TextNenrei.Text) >= 0 And CInt(TextNenrei.Text) < 18) Then
                nenrei = CInt(TextNenrei.Text)
            Else
                MsgBox("18歳未満の場合の年齢は0から17の数字で指定して下さい。")
                Return True
            End If
        End If

        Return False

    End Function

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim f3 As New Form3
        f3.Show()
    End Sub

    ''' <summary>
    ''' Fills the Leibniz coefficient L(r, i) = sum over t = 1..r of 1 / (1 + i)^t for every period
    ''' r and rate column, plus the matching earnings; r = 2 at 3 percent gives 0.970874 + 0.942596
    ''' = 1.913470. Row 0 has no terms, so its coefficient is 0. The under-18 table is derived from
    ''' rows of the main table, so the first loop must finish first.
    ''' </summary>
    Private Sub rKeisan()

        Dim nissu As Integer
        Dim nenri As Double
        For r = 0 To 100
            For n = 0 To 101
                leibnitzKeisu(r, n) = 0
                nenri = (n + 1) / 1000

                For t = 1 To r
                    leibnitzKeisu(r, n) = leibnitzKeisu(r, n) + (1 / (1 + nenri) ^ t)
                    ' The earnings cells are rewritten on every term, so after the last pass they
                    ' hold income times the full sum.
                    rIshitsuRieki(r, n) = CDec(nenshu * leibnitzKeisu(r, n))
                    rIshitsuRieki_2(r, n) = CDec(rIshitsuRieki(r, n) * rodoryokuSoshitWariai)
                Next

            Next
        Next

        For r = 0 To 17
            For n = 0 To 101
                ' Years remaining until 18: age 10 gives 8 and age 17 gives 1, so the subtraction
                ' reads rows 1 to 18.
                nissu = (18 - r)
                ' Period 2 at age 17 and 3 percent gives 1.913470 - 0.970874 = 0.942596; when the
                ' period is shorter than the years to 18 the result is negative.
                leibnitzKeisu1(r, n) = leibnitzKeisu(yushokuNensu, n) - leibnitzKeisu(nissu, n)
                rIshitsuRieki1(r, n) = CDec(nenshu * leibnitzKeisu1(r, n))
            Next
        Next

    End Sub
    ''' <summary>
    ''' Same structure as rKeisan but with simple discounting, H(r, i) = sum over t = 1..r of 1 / (1
    ''' + i * t); r = 2 at 3 percent gives 1/1.03 + 1/1.06 ≈ 0.970874 + 0.943396 = 1.914270. It
    ''' reads nenshu, rodoryokuSoshitWariai and yushokuNensu, so it must follow nyuryokucheck.
    ''' </summary>
    Private Sub hKeisan()

        Dim nissu As Integer
        Dim nenri As Double
        For r = 0 To 100
            For n = 0 To 101
                hoffmanKeisu(r, n) = 0
                nenri = (n + 1) / 1000

                For t = 1 To r
                    hoffmanKeisu(r, n) = hoffmanKeisu(r, n) + 1 / (1 + nenri * t)
                    hIshitsuRieki(r, n) = CDec(nenshu * hoffmanKeisu(r, n))
                    ' The ratio-applied value is computed directly from income, coefficient and
                    ' ratio rather than from hIshitsuRieki.
                    hIshitsuRieki_2(r, n) = CDec(nenshu * hoffmanKeisu(r, n) * rodoryokuSoshitWariai)
                Next
            Next
        Next
        For r = 0 To 17
            ' Columns 0..101 are filled, as in rKeisan, since the legal-rate path reaches column 101.
            For n = 0 To 101
                nissu = (18 - r)
                ' Same age-to-18 subtraction as in rKeisan, applied to the Hoffman rows.
                hoffmanKeisu1(r, n) = hoffmanKeisu(yushokuNensu, n) - hoffmanKeisu(nissu, n)
                hIshitsuRieki1(r, n) = CDec(nenshu * hoffmanKeisu1(r, n))
            Next
        Next
    End Sub


    ''' <summary>
    ''' Resets rKeisu and hKeisu and refills the constant age-indexed lookup tables on every
    ''' calculation, so repeated runs give the same tables.
    ''' </summary>
    Private Sub initialize()


        For r = 0 To 100
            rKeisu(r) = 0
            hKeisu(r) = 0
        Next

        ' All 18 under-18 entries hold the same value, 49.
        rShurouKanouNensu1(0) = 49
        rShurouKanouNensu1(1) = 49
        rShurouKanouNensu1(2) = 49
        rShurouKanouNensu1(3) = 49
        rShurouKanouNensu1(4) = 49
        rShurouKanouNensu1(5) = 49
        rShurouKanouNensu1(6) = 49
        rShurouKanouNensu1(7) = 49
        rShurouKanouNensu1(8) = 49
        rShurouKanouNensu1(9) = 49
        rShurouKanouNensu1(10) = 49
        rShurouKanouNensu1(11) = 49
        rShurouKanouNensu1(12) = 49
        rShurouKanouNensu1(13) = 49
        rShurouKanouNensu1(14) = 49
        rShurouKanouNensu1(15) = 49
        rShurouKanouNensu1(16) = 49
        rShurouKanouNensu1(17) = 49

        ' Indexed by age 0 to 101: falls by one per year from 67 at age 0 to 14 at age 53, then
        ' more slowly to 2 for ages 91 to 100 and 1 at 101.
        rShurouKanouNensu(0) = 67
        rShurouKanouNensu(1) = 66
        rShurouKanouNensu(2) = 65
        rShurouKanouNensu(3) = 64
        rShurouKanouNensu(4) = 63
        rShurouKanouNensu(5) = 62
        rShurouKanouNensu(6) = 61
        rShurouKanouNensu(7) = 60
        rShurouKanouNensu(8) = 59
        rShurouKanouNensu(9) = 58
        rShurouKanouNensu(10) = 57
        rShurouKanouNensu(11) = 56
        rShurouKanouNensu(12) = 55
        rShurouKanouNensu(13) = 54
        rShurouKanouNensu(14) = 53
        rShurouKanouNensu(15) = 52
        rShurouKanouNensu(16) = 51
        rShurouKanouNensu(17) = 50
        rShurouKanouNensu(18) = 49
        rShurouKanouNensu(19) = 48
        rShurouKanouNensu(20) = 47
        rShurouKanouNensu(21) = 46
        rShurouKanouNensu(22) = 45
        rShurouKanouNensu(23) = 44
        rShurouKanouNensu(24) = 43
        rShurouKanouNensu(25) = 42
        rShurouKanouNensu(26) = 41
        rShurouKanouNensu(27) = 40
        rShurouKanouNensu(28) = 39
        rShurouKanouNensu(29) = 38
        rShurouKanouNensu(30) = 37
        rShurouKanouNensu(31) = 36
        rShurouKanouNensu(32) = 35
        rShurouKanouNensu(33) = 34
        rShurouKanouNensu(34) = 33
        rShurouKanouNensu(35) = 32
        rShurouKanouNensu(36) = 31
        rShurouKanouNensu(37) = 30
        rShurouKanouNensu(38) = 29
        rShurouKanouNensu(39) = 28
        rShurouKanouNensu(40) = 27
        rShurouKanouNensu(41) = 26
        rShurouKanouNensu(42) = 25
        rShurouKanouNensu(43) = 24
        rShurouKanouNensu(44) = 23
        rShurouKanouNensu(45) = 22
        rShurouKanouNensu(46) = 21
        rShurouKanouNensu(47) = 20
        rShurouKanouNensu(48) = 19
        rShurouKanouNensu(49) = 18
        rShurouKanouNensu(50) = 17
        rShurouKanouNensu(51) = 16
        rShurouKanouNensu(52) = 15
        rShurouKanouNensu(53) = 14
        rShurouKanouNensu(54) = 14
        rShurouKanouNensu(55) = 14
        rShurouKanouNensu(56) = 13
        rShurouKanouNensu(57) = 13
        rShurouKanouNensu(58) = 12
        rShurouKanouNensu(59) = 12
        rShurouKanouNensu(60) = 12
        rShurouKanouNensu(61) = 11
        rShurouKanouNensu(62) = 11
        rShurouKanouNensu(63) = 10
        rShurouKanouNensu(64) = 10
        rShurouKanouNensu(65) = 10
        rShurouKanouNensu(66) = 9
        rShurouKanouNensu(67) = 9
        rShurouKanouNensu(68) = 8
        rShurouKanouNensu(69) = 8
        rShurouKanouNensu(70) = 8
        rShurouKanouNensu(71) = 7
        rShurouKanouNensu(72) = 7
        rShurouKanouNensu(73) = 7
        rShurouKanouNensu(74) = 6
        rShurouKanouNensu(75) = 6
        rShurouKanouNensu(76) = 6
        rShurouKanouNensu(77) = 5
        rShurouKanouNensu(78) = 5
        rShurouKanouNensu(79) = 5
        rShurouKanouNensu(80) = 5
        rShurouKanouNensu(81) = 4
        rShurouKanouNensu(82) = 4
        rShurouKanouNensu(83) = 4
        rShurouKanouNensu(84) = 4
        rShurouKanouNensu(85) = 3
        rShurouKanouNensu(86) = 3
        rShurouKanouNensu(87) = 3
        rShurouKanouNensu(88) = 3
        rShurouKanouNensu(89) = 3
        rShurouKanouNensu(90) = 3
        rShurouKanouNensu(91) = 2
        rShurouKanouNensu(92) = 2
        rShurouKanouNensu(93) = 2
        rShurouKanouNensu(94) = 2
        rShurouKanouNensu(95) = 2
        rShurouKanouNensu(96) = 2
        rShurouKanouNensu(97) = 2
        rShurouKanouNensu(98) = 2
        rShurouKanouNensu(99) = 2
        rShurouKanouNensu(100) = 2

        rShurouKanouNensu(101) = 1

        hShurouKanouNensu1(0) = 49
        hShurouKanouNensu1(1) = 49
        hShurouKanouNensu1(2) = 49
        hShurouKanouNensu1(3) = 49
        hShurouKanouNensu1(4) = 49
        hShurouKanouNensu1(5) = 49
        hShurouKanouNensu1(6) = 49
        hShurouKanouNensu1(7) = 49
        hShurouKanouNensu1(8) = 49
        hShurouKanouNensu1(9) = 49
        hShurouKanouNensu1(10) = 49
        hShurouKanouNensu1(11) = 49
        hShurouKanouNensu1(12) = 49
        hShurouKanouNensu1(13) = 49
        hShurouKanouNensu1(14) = 49
        hShurouKanouNensu1(15) = 49
        hShurouKanouNensu1(16) = 49
        hShurouKanouNensu1(17) = 49

        ' Same values as rShurouKanouNensu.
        hShurouKanouNensu(0) = 67
        hShurouKanouNensu(1) = 66
        hShurouKanouNensu(2) = 65
        hShurouKanouNensu(3) = 64
        hShurouKanouNensu(4) = 63
        hShurouKanouNensu(5) = 62
        hShurouKanouNensu(6) = 61
        hShurouKanouNensu(7) = 60
        hShurouKanouNensu(8) = 59
        hShurouKanouNensu(9) = 58
        hShurouKanouNensu(10) = 57
        hShurouKanouNensu(11) = 56
        hShurouKanouNensu(12) = 55
        hShurouKanouNensu(13) = 54
        hShurouKanouNensu(14) = 53
        hShurouKanouNensu(15) = 52
        hShurouKanouNensu(16) = 51
        hShurouKanouNensu(17) = 50
        hShurouKanouNensu(18) = 49
        hShurouKanouNensu(19) = 48
        hShurouKanouNensu(20) = 47
        hShurouKanouNensu(21) = 46
        hShurouKanouNensu(22) = 45
        hShurouKanouNensu(23) = 44
        hShurouKanouNensu(24) = 43
        hShurouKanouNensu(25) = 42
        hShurouKanouNensu(26) = 41
        hShurouKanouNensu(27) = 40
        hShurouKanouNensu(28) = 39
        hShurouKanouNensu(29) = 38
        hShurouKanouNensu(30) = 37
        hShurouKanouNensu(31) = 36
        hShurouKanouNensu(32) = 35
        hShurouKanouNensu(33) = 34
        hShurouKanouNensu(34) = 33
        hShurouKanouNensu(35) = 32
        hShurouKanouNensu(36) = 31
        hShurouKanouNensu(37) = 30
        hShurouKanouNensu(38) = 29
        hShurouKanouNensu(39) = 28
        hShurouKanouNensu(40) = 27
        hShurouKanouNensu(41) = 26
        hShurouKanouNensu(42) = 25
        hShurouKanouNensu(43) = 24
        hShurouKanouNensu(44) = 23
        hShurouKanouNensu(45) = 22
        hShurouKanouNensu(46) = 21
        hShurouKanouNensu(47) = 20
        hShurouKanouNensu(48) = 19
        hShurouKanouNensu(49) = 18
        hShurouKanouNensu(50) = 17
        hShurouKanouNensu(51) = 16
        hShurouKanouNensu(52) = 15
        hShurouKanouNensu(53) = 14
        hShurouKanouNensu(54) = 14
        hShurouKanouNensu(55) = 14
        hShurouKanouNensu(56) = 13
        hShurouKanouNensu(57) = 13
        hShurouKanouNensu(58) = 12
        hShurouKanouNensu(59) = 12
        hShurouKanouNensu(60) = 12
        hShurouKanouNensu(61) = 11
        hShurouKanouNensu(62) = 11
        hShurouKanouNensu(63) = 10
        hShurouKanouNensu(64) = 10
        hShurouKanouNensu(65) = 10
        hShurouKanouNensu(66) = 9
        hShurouKanouNensu(67) = 9
        hShurouKanouNensu(68) = 8
        hShurouKanouNensu(69) = 8
        hShurouKanouNensu(70) = 8
        hShurouKanouNensu(71) = 7
        hShurouKanouNensu(72) = 7
        hShurouKanouNensu(73) = 7
        hShurouKanouNensu(74) = 6
        hShurouKanouNensu(75) = 6
        hShurouKanouNensu(76) = 6
        hShurouKanouNensu(77) = 5
        hShurouKanouNensu(78) = 5
        hShurouKanouNensu(79) = 5
        hShurouKanouNensu(80) = 5
        hShurouKanouNensu(81) = 4
        hShurouKanouNensu(82) = 4
        hShurouKanouNensu(83) = 4
        hShurouKanouNensu(84) = 4
        hShurouKanouNensu(85) = 3
        hShurouKanouNensu(86) = 3
        hShurouKanouNensu(87) = 3
        hShurouKanouNensu(88) = 3
        hShurouKanouNensu(89) = 3
        hShurouKanouNensu(90) = 3
        hShurouKanouNensu(91) = 2
        hShurouKanouNensu(92) = 2
        hShurouKanouNensu(93) = 2
        hShurouKanouNensu(94) = 2
        hShurouKanouNensu(95) = 2
        hShurouKanouNensu(96) = 2
        hShurouKanouNensu(97) = 2
        hShurouKanouNensu(98) = 2
        hShurouKanouNensu(99) = 2
        hShurouKanouNensu(100) = 2

        hShurouKanouNensu(101) = 1

        ' Ages 0 to 17 map to increasing values from 49 to 101; h18Index below holds identical
        ' entries.
        r18Index(0) = 49
        r18Index(1) = 50
        r18Index(2) = 51
        r18Index(3) = 52
        r18Index(4) = 53
        r18Index(5) = 56
        r18Index(6) = 58
        r18Index(7) = 61
        r18Index(8) = 63
        r18Index(9) = 66
        r18Index(10) = 68
        r18Index(11) = 71
        r18Index(12) = 74
        r18Index(13) = 77
        r18Index(14) = 81
        r18Index(15) = 85
        r18Index(16) = 91
        r18Index(17) = 101

        h18Index(0) = 49
        h18Index(1) = 50
        h18Index(2) = 51
        h18Index(3) = 52
        h18Index(4) = 53
        h18Index(5) = 56
        h18Index(6) = 58
        h18Index(7) = 61
        h18Index(8) = 63
        h18Index(9) = 66
        h18Index(10) = 68
        h18Index(11) = 71
        h18Index(12) = 74
        h18Index(13) = 77
        h18Index(14) = 81
        h18Index(15) = 85
        h18Index(16) = 91
        h18Index(17) = 101

    End Sub


    ''' <summary>
    ''' Marks the link visited and opens the address with the system's default handler through
    ''' Process.Start.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' リンクラベルがクリックされたときの処理
        ' リンクの色を変える
        LinkLabel1.LinkVisited = True
        ' 日本語のページを開く
        Process.Start("http://www.telvavio.example/books/")

    End Sub

    ''' <summary>
    ''' Opens a new modeless Form2 on each click, so several can be open at once.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim f2 As New Form2
        f2.Show()

    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dispose() 'フォームを閉じる
    End Sub
#Region "印刷関数"
    ''' <summary>
    ''' PrintDocument calls this once per page: it breaks printingText into lines at line feeds or
    ''' where the next character would pass the margin width, draws as many lines as fit, and sets
    ''' HasMorePages while text remains. printingPosition carries the position across calls.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, _
       ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Line endings are normalised on the first page; CRLF is replaced before lone CR so a CRLF
        ' pair becomes one LF rather than two.
        If printingPosition = 0 Then
            '改行コードをvbLfに統一
            printingText = printingText.Replace(vbCrLf, vbLf)
            printingText = printingText.Replace(vbCr, vbLf)
        End If

        Dim x As Integer = e.MarginBounds.Left
        Dim y As Integer = e.MarginBounds.Top
        ' A new line starts only if a full font height still fits above the bottom margin.
        While e.MarginBounds.Bottom > y + printFont.Height AndAlso _
            printingPosition < printingText.Length
            Dim text As String = ""
            While True

                ' At a line feed or the end of text the position steps past it, so the feed itself
                ' is never drawn.
                If printingPosition >= printingText.Length OrElse printingText.Chars(printingPosition) = vbLf Then
                    printingPosition += 1
                    Exit While
                Else
                    text += printingText.Chars(printingPosition)
                    If e.Graphics.MeasureString(text, printFont).Width > _
                        e.MarginBounds.Width Then
                        '印字可能な幅を超えたとき、前の文字で改行する
                        text = text.Substring(0, text.Length - 1)
                        Exit While
                    End If
                    printingPosition += 1
                End If
            End While
            'One line printing
            e.Graphics.DrawString(text, printFont, _
                                  System.Drawing.Brushes.Black, x, y)
            ' Lines are spaced 1.4 times the font height.
            y = y + printFont.GetHeight(e.Graphics) * 1.4
        End While
        ' Resetting to 0 after the last page lets the next print job start over and normalise
        ' again.
        If printingPosition >= printingText.Length Then
            e.HasMorePages = False
            printingPosition = 0
        Else
            e.HasMorePages = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Prints the current table text, running a calculation first if none has run yet.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If keisanFlg = False Then Call keisanHyouji()
        ' Printing works from the text of RichTextBox1 as it is at this point.
        printingText = RichTextBox1.Text

        ' Reset so pd_PrintPage treats the first page as the start and normalises line endings.
        printingPosition = 0

        printFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F)
        Dim pd As New System.Drawing.Printing.PrintDocument()
        '印刷イベントハンドラの追加
        AddHandler pd.PrintPage, _
            New System.Drawing.Printing.PrintPageEventHandler(AddressOf Me.pd_PrintPage)
        Dim pdi As New PrintDialog
        pdi.Document = pd
        Dim result As DialogResult = pdi.ShowDialog
        If result = DialogResult.OK Then
            ' Print renders every page through pd_PrintPage before returning, so the font can be
            ' disposed afterwards.
            pd.Print()
        End If
        pdi.Dispose()
        pd.Dispose()
        printFont.Dispose()
    End Sub

    ''' <summary>
    ''' Same behaviour as LinkLabel1 for a second address.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' リンクラベルがクリックされたときの処理
        ' リンクの色を変える
        LinkLabel2.LinkVisited = True
        ' 日本語のページを開く
        Process.Start("http://www.dalsarel.example/ocn/")

    End Sub
End Class
