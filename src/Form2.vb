''' <summary>
''' Lets the user choose a value with radio buttons, or type one, and writes it as text into
''' TextRodoryokuSoshitWariai on Form1's default instance. Button2 writes the value and leaves this
''' form open. Button1 disposes the form without writing anything.
''' </summary>
Public Class Form2
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Disposing closes and releases this form, so nothing is copied to Form1.
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Each If is tested on its own rather than as ElseIf, so if more than one button were
        ' checked, the last one in this order would set the value. If none is checked, Form1 keeps
        ' its old text. The Integer constants become text by implicit conversion, so 92 is written
        ' as "92".
        If Me.RadioButton1_1.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 100
        End If
        If Me.RadioButton1_2.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 100
        End If
        If Me.RadioButton2_1.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 100
        End If
        If Me.RadioButton2_2.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 100
        End If
        If Me.RadioButton2_3.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 100
        End If
        If Me.RadioButton2_4.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 92
        End If
        If Me.RadioButton2_5.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 79
        End If
        If Me.RadioButton2_6.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 67
        End If
        If Me.RadioButton2_7.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 56
        End If
        If Me.RadioButton2_8.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 45
        End If
        If Me.RadioButton2_9.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 35
        End If
        If Me.RadioButton2_10.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 27
        End If
        If Me.RadioButton2_11.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 20
        End If
        If Me.RadioButton2_12.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 14
        End If
        If Me.RadioButton2_13.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 9
        End If
        If Me.RadioButton2_14.Checked = True Then
            Form1.TextRodoryokuSoshitWariai.Text = 5
        End If
        If Me.RadioButtonSonota.Checked = True Then
            ' IsNumeric controls whether the typed value is accepted. If the check fails, a
            ' message box appears and Form1 keeps its previous text. If it passes, the text is
            ' copied exactly as typed.
            If IsNumeric(Me.TextNini.Text) Then
                Form1.TextRodoryokuSoshitWariai.Text = Me.TextNini.Text
            Else
                MsgBox("労働力喪失割合を数字で指定してください。")
            End If
        End If
    End Sub


End Class
