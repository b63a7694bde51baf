' Forms on two test threads at once crash the Mono test host.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the default instance of Form1, as the program starts it, and disposes every form that a
''' test opened.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Form As 逸失利益計算.Form1 = 逸失利益計算.My.MyProject.Forms.Form1

    Protected Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks the button. A modal dialog that the click opens (a MsgBox or the print dialog) is
    ''' answered with its OK button by a timer. Returns the message the dialog showed, or Nothing
    ''' when no dialog opened.
    ''' </summary>
    Friend Function ClickAnswering(button As Button) As String
        Dim known = Application.OpenForms.Cast(Of Form)().ToList()
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not known.Contains(f))
                If dialog Is Nothing Then Return
                timer.Stop()
                Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                message = If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog)))
                Buttons(dialog).First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return message
    End Function

    Private Shared Function Buttons(parent As Control) As IEnumerable(Of Button)
        Return parent.Controls.OfType(Of Button)().Concat(parent.Controls.Cast(Of Control)().SelectMany(AddressOf Buttons))
    End Function

    ''' <summary>The table rows of RichTextBox1, each split into its seven figures.</summary>
    Friend Function Rows() As String()()
        Return Form.RichTextBox1.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).
            Select(Function(line) line.Split({" "c, "　"c, "("c, ")"c}, StringSplitOptions.RemoveEmptyEntries)).
            Where(Function(cells) cells.Length = 7 AndAlso IsNumeric(cells(0))).ToArray()
    End Function

    Friend Sub Enter(income As String, period As String, ratio As String, rate As String)
        Form.TextNenshu.Text = income
        Form.TextYushokuNensu.Text = period
        Form.TextRodoryokuSoshitWariai.Text = ratio
        Form.RadioRitsu5.Checked = True
        Form.TextHouteiRiritsu.Text = rate
    End Sub

    ''' <summary>Leibniz coefficient: the sum of 1 / (1 + i)^t for t = 1 to n.</summary>
    Friend Shared Function Leibniz(n As Integer, i As Double) As Double
        Return Enumerable.Range(1, n).Sum(Function(t) 1 / (1 + i) ^ t)
    End Function

    ''' <summary>New Hoffman coefficient: the sum of 1 / (1 + i*t) for t = 1 to n.</summary>
    Friend Shared Function Hoffman(n As Integer, i As Double) As Double
        Return Enumerable.Range(1, n).Sum(Function(t) 1 / (1 + i * t))
    End Function

End Class
