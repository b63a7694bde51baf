''' <summary>
''' Checks startup, printing, the two helper dialogs and closing of the main form. StartProbe
''' reaches the application's protected startup hook. The print test clicks Button2 and lets
''' ClickAnswering accept the print dialog. It then polls ~/PDF for a new file whose pdftotext
''' output holds the table.
''' </summary>
Public Class ProgramTests
    Inherits FormTest

    ''' <summary>
    ''' Subclasses the application only to call its protected OnCreateMainForm and read MainForm.
    ''' </summary>
    Private Class StartProbe
        Inherits 逸失利益計算.My.MyApplication

        Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensTheDefaultForm1()
        Assert.Same(Form, New StartProbe().CreatedMainForm())
    End Sub

    <Fact>
    Public Sub PrintCalculatesFirstAndPrintsEveryPage()
        ' Only PDFs written after this moment count, so older files cannot satisfy the test.
        Dim started = Date.Now
        Enter("5000000", "10", "100", "5")
        Form.RadioButton2.Checked = True
        Form.TextRiritsuStr.Text = "0.1"
        Form.TextRiritsuEnd.Text = "4.0"
        ' A dialog must open, and the Rows call below shows that the table was calculated before
        ' printing.
        Assert.NotNull(ClickAnswering(Form.Button2))
        ' The first and last rows' Leibniz coefficients show that the whole table reached the PDF.
        Dim first = Rows().First()(1), last = Rows().Last()(1)
        Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Polls up to 60 times, one second apart, while the file is written.
        For wait = 1 To 60
            Threading.Thread.Sleep(1000)
            For Each pdf In IO.Directory.GetFiles(folder, "*.pdf").Where(Function(f) IO.File.GetLastWriteTime(f) >= started)
                Dim text = Output("pdftotext", $"""{pdf}"" -")
                If text.Contains(first) AndAlso text.Contains(last) Then
                    ' Once trailing form feeds are trimmed, any remaining one means the 40-row
                    ' table spans at least two pages.
                    Assert.Contains(vbFormFeed, text.TrimEnd(vbFormFeed))
                    Return
                End If
            Next
        Next
        Assert.Fail("no PDF in ~/PDF holds the table")
    End Sub

    Private Shared Function Output(program As String, arguments As String) As String
        ' Redirecting standard output requires UseShellExecute to be off.
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using run = Process.Start(info)
            Return run.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub GradeDialogSetsTheLossRatio()
        Form.Button5.PerformClick()
        Dim grades = Application.OpenForms.OfType(Of 逸失利益計算.Form2)().Single()
        ' Choosing this grade writes 14 into the main form's ratio. A non-numeric custom value
        ' below only shows a message and keeps 14.
        grades.RadioButton2_12.Checked = True
        grades.Button2.PerformClick()
        Assert.Equal("14", Form.TextRodoryokuSoshitWariai.Text)
        grades.RadioButtonSonota.Checked = True
        grades.TextNini.Text = "a"
        Assert.Equal("労働力喪失割合を数字で指定してください。", ClickAnswering(grades.Button2))
        Assert.Equal("14", Form.TextRodoryokuSoshitWariai.Text)
        grades.Button1.PerformClick()
        Assert.True(grades.IsDisposed)
    End Sub

    <Fact>
    Public Sub PeriodDialogSetsTheLossPeriod()
        Form.Button3.PerformClick()
        Dim periods = Application.OpenForms.OfType(Of 逸失利益計算.Form3)().Single()
        periods.TextKikan.Text = "20"
        periods.Button2.PerformClick()
        Assert.Equal("20", Form.TextYushokuNensu.Text)
        ' A non-numeric period is rejected, and the earlier 20 stays.
        periods.TextKikan.Text = "a"
        Assert.Equal("労働能力喪失期間を数字で指定してください。", ClickAnswering(periods.Button2))
        Assert.Equal("20", Form.TextYushokuNensu.Text)
        periods.Button1.PerformClick()
        Assert.True(periods.IsDisposed)
    End Sub

    <Fact>
    Public Sub CloseDisposesTheMainWindow()
        Form.Button4.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

End Class
