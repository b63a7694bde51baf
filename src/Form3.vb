''' <summary>
''' A small dialog that copies a numeric period into Form1's TextYushokuNensu box and opens two
''' reference pages in the browser.
''' </summary>
Public Class Form3
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Disposing closes the dialog without copying anything back to Form1.
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' IsNumeric accepts text such as "12" or "3.5", so decimals pass through unchanged;
        ' non-numeric text leaves Form1 untouched.
        If IsNumeric(TextKikan.Text) Then
            Form1.TextYushokuNensu.Text = TextKikan.Text
        Else
            MsgBox("労働能力喪失期間を数字で指定してください。")
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        '指定したURLをブラウザで開く
        LinkLabel1.LinkVisited = True
        ' Process.Start hands the address to the shell, which opens the default browser.
        System.Diagnostics.Process.Start("http://www.mlit.go.jp/jidosha/anzen/04relief/resourse/data/yomyou.pdf")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        '指定したURLをブラウザで開く
        LinkLabel2.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.mhlw.go.jp/toukei/saikin/hw/life/life10/01.html")
    End Sub
End Class
