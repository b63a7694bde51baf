<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadioButton1_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_14 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSonota = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextNini = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton1_1
        '
        Me.RadioButton1_1.AutoSize = True
        Me.RadioButton1_1.Checked = True
        Me.RadioButton1_1.Location = New System.Drawing.Point(25, 41)
        Me.RadioButton1_1.Name = "RadioButton1_1"
        Me.RadioButton1_1.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton1_1.TabIndex = 0
        Me.RadioButton1_1.TabStop = True
        Me.RadioButton1_1.Text = "１級 １００%"
        Me.RadioButton1_1.UseVisualStyleBackColor = True
        '
        'RadioButton1_2
        '
        Me.RadioButton1_2.AutoSize = True
        Me.RadioButton1_2.Location = New System.Drawing.Point(25, 63)
        Me.RadioButton1_2.Name = "RadioButton1_2"
        Me.RadioButton1_2.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton1_2.TabIndex = 1
        Me.RadioButton1_2.TabStop = True
        Me.RadioButton1_2.Text = "２級 １００%"
        Me.RadioButton1_2.UseVisualStyleBackColor = True
        '
        'RadioButton2_1
        '
        Me.RadioButton2_1.AutoSize = True
        Me.RadioButton2_1.Location = New System.Drawing.Point(25, 122)
        Me.RadioButton2_1.Name = "RadioButton2_1"
        Me.RadioButton2_1.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton2_1.TabIndex = 2
        Me.RadioButton2_1.TabStop = True
        Me.RadioButton2_1.Text = "１級 １００%"
        Me.RadioButton2_1.UseVisualStyleBackColor = True
        '
        'RadioButton2_2
        '
        Me.RadioButton2_2.AutoSize = True
        Me.RadioButton2_2.Location = New System.Drawing.Point(25, 144)
        Me.RadioButton2_2.Name = "RadioButton2_2"
        Me.RadioButton2_2.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton2_2.TabIndex = 3
        Me.RadioButton2_2.TabStop = True
        Me.RadioButton2_2.Text = "２級 １００%"
        Me.RadioButton2_2.UseVisualStyleBackColor = True
        '
        'RadioButton2_3
        '
        Me.RadioButton2_3.AutoSize = True
        Me.RadioButton2_3.Location = New System.Drawing.Point(25, 166)
        Me.RadioButton2_3.Name = "RadioButton2_3"
        Me.RadioButton2_3.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton2_3.TabIndex = 4
        Me.RadioButton2_3.TabStop = True
        Me.RadioButton2_3.Text = "３級 １００%"
        Me.RadioButton2_3.UseVisualStyleBackColor = True
        '
        'RadioButton2_4
        '
        Me.RadioButton2_4.AutoSize = True
        Me.RadioButton2_4.Location = New System.Drawing.Point(25, 188)
        Me.RadioButton2_4.Name = "RadioButton2_4"
        Me.RadioButton2_4.Size = New System.Drawing.Size(73, 16)
        Me.RadioButton2_4.TabIndex = 5
        Me.RadioButton2_4.TabStop = True
        Me.RadioButton2_4.Text = "４級  ９２%"
        Me.RadioButton2_4.UseVisualStyleBackColor = True
        '
        'RadioButton2_5
        '
        Me.RadioButton2_5.AutoSize = True
        Me.RadioButton2_5.Location = New System.Drawing.Point(25, 210)
        Me.RadioButton2_5.Name = "RadioButton2_5"
        Me.RadioButton2_5.Size = New System.Drawing.Size(69, 16)
        Me.RadioButton2_5.TabIndex = 6
        Me.RadioButton2_5.TabStop = True
        Me.RadioButton2_5.Text = "５級 ７９%"
        Me.RadioButton2_5.UseVisualStyleBackColor = True
        '
        'RadioButton2_6
        '
        Me.RadioButton2_6.AutoSize = True
        Me.RadioButton2_6.Location = New System.Drawing.Point(25, 232)
        Me.RadioButton2_6.Name = "RadioButton2_6"
        Me.RadioButton2_6.Size = New System.Drawing.Size(69, 16)
        Me.RadioButton2_6.TabIndex = 7
        Me.RadioButton2_6.TabStop = True
        Me.RadioButton2_6.Text = "６級 ６７%"
        Me.RadioButton2_6.UseVisualStyleBackColor = True
        '
        'RadioButton2_7
        '
        Me.RadioButton2_7.AutoSize = True
        Me.RadioButton2_7.Location = New System.Drawing.Point(25, 254)
        Me.RadioButton2_7.Name = "RadioButton2_7"
        Me.RadioButton2_7.Size = New System.Drawing.Size(69, 16)
        Me.RadioButton2_7.TabIndex = 8
        Me.RadioButton2_7.TabStop = True
        Me.RadioButton2_7.Text = "７級 ５６%"
        Me.RadioButton2_7.UseVisualStyleBackColor = True
        '
        'RadioButton2_8
        '
        Me.RadioButton2_8.AutoSize = True
        Me.RadioButton2_8.Location = New System.Drawing.Point(25, 277)
        Me.RadioButton2_8.Name = "RadioButton2_8"
        Me.RadioButton2_8.Size = New System.Drawing.Size(69, 16)
        Me.RadioButton2_8.TabIndex = 9
        Me.RadioButton2_8.TabStop = True
        Me.RadioButton2_8.Text = "８級 ４５%"
        Me.RadioButton2_8.UseVisualStyleBackColor = True
        '
        'RadioButton2_9
        '
        Me.RadioButton2_9.AutoSize = True
        Me.RadioButton2_9.Location = New System.Drawing.Point(25, 302)
        Me.RadioButton2_9.Name = "RadioButton2_9"
        Me.RadioButton2_9.Size = New System.Drawing.Size(69, 16)
        Me.RadioButton2_9.TabIndex = 10
        Me.RadioButton2_9.TabStop = True
        Me.RadioButton2_9.Text = "９級 ３５%"
        Me.RadioButton2_9.UseVisualStyleBackColor = True
        '
        'RadioButton2_10
        '
        Me.RadioButton2_10.AutoSize = True
        Me.RadioButton2_10.Location = New System.Drawing.Point(25, 324)
        Me.RadioButton2_10.Name = "RadioButton2_10"
        Me.RadioButton2_10.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton2_10.TabIndex = 11
        Me.RadioButton2_10.TabStop = True
        Me.RadioButton2_10.Text = "１０級 ２７%"
        Me.RadioButton2_10.UseVisualStyleBackColor = True
        '
        'RadioButton2_11
        '
        Me.RadioButton2_11.AutoSize = True
        Me.RadioButton2_11.Location = New System.Drawing.Point(25, 346)
        Me.RadioButton2_11.Name = "RadioButton2_11"
        Me.RadioButton2_11.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton2_11.TabIndex = 12
        Me.RadioButton2_11.TabStop = True
        Me.RadioButton2_11.Text = "１１級 ２０%"
        Me.RadioButton2_11.UseVisualStyleBackColor = True
        '
        'RadioButton2_12
        '
        Me.RadioButton2_12.AutoSize = True
        Me.RadioButton2_12.Location = New System.Drawing.Point(25, 368)
        Me.RadioButton2_12.Name = "RadioButton2_12"
        Me.RadioButton2_12.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton2_12.TabIndex = 13
        Me.RadioButton2_12.TabStop = True
        Me.RadioButton2_12.Text = "１２級 １４%"
        Me.RadioButton2_12.UseVisualStyleBackColor = True
        '
        'RadioButton2_13
        '
        Me.RadioButton2_13.AutoSize = True
        Me.RadioButton2_13.Location = New System.Drawing.Point(25, 390)
        Me.RadioButton2_13.Name = "RadioButton2_13"
        Me.RadioButton2_13.Size = New System.Drawing.Size(69, 16)
        Me.RadioButton2_13.TabIndex = 14
        Me.RadioButton2_13.TabStop = True
        Me.RadioButton2_13.Text = "１３級 ９%"
        Me.RadioButton2_13.UseVisualStyleBackColor = True
        '
        'RadioButton2_14
        '
        Me.RadioButton2_14.AutoSize = True
        Me.RadioButton2_14.Location = New System.Drawing.Point(25, 412)
        Me.RadioButton2_14.Name = "RadioButton2_14"
        Me.RadioButton2_14.Size = New System.Drawing.Size(69, 16)
        Me.RadioButton2_14.TabIndex = 15
        Me.RadioButton2_14.TabStop = True
        Me.RadioButton2_14.Text = "１４級 ５%"
        Me.RadioButton2_14.UseVisualStyleBackColor = True
        '
        'RadioButtonSonota
        '
        Me.RadioButtonSonota.AutoSize = True
        Me.RadioButtonSonota.Location = New System.Drawing.Point(25, 463)
        Me.RadioButtonSonota.Name = "RadioButtonSonota"
        Me.RadioButtonSonota.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonSonota.TabIndex = 16
        Me.RadioButtonSonota.TabStop = True
        Me.RadioButtonSonota.Text = "任意"
        Me.RadioButtonSonota.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 12)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "介護を要する後遺障害の場合の等級"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 12)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "後遺障害の等級"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextNini)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSonota)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_14)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_13)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_12)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_11)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_10)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_9)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_8)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_7)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_6)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_5)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_4)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_2)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_1)
        Me.GroupBox1.Controls.Add(Me.RadioButton1_2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1_1)
        Me.GroupBox1.Location = New System.Drawing.Point(42, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(242, 487)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(122, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 12)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "%"
        '
        'TextNini
        '
        Me.TextNini.Location = New System.Drawing.Point(81, 462)
        Me.TextNini.Name = "TextNini"
        Me.TextNini.Size = New System.Drawing.Size(35, 19)
        Me.TextNini.TabIndex = 20
        Me.TextNini.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 443)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 12)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "その他（任意）"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(314, 495)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 28)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "閉じる"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(314, 451)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 35)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "値の設定"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(18, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(336, 19)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "【参考: 障害等級と労働能力喪失割合】"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 544)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form2"
        Me.Text = "参考: 障害等級と労働能力喪失割合"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton1_1 As RadioButton
    Friend WithEvents RadioButton1_2 As RadioButton

    Friend WithEvents RadioButton2_1 As RadioButton

    Friend WithEvents RadioButton2_2 As RadioButton

    Friend WithEvents RadioButton2_3 As RadioButton

    Friend WithEvents RadioButton2_4 As RadioButton

    Friend WithEvents RadioButton2_5 As RadioButton

    Friend WithEvents RadioButton2_6 As RadioButton

    Friend WithEvents RadioButton2_7 As RadioButton

    Friend WithEvents RadioButton2_8 As RadioButton

    Friend WithEvents RadioButton2_9 As RadioButton

    Friend WithEvents RadioButton2_10 As RadioButton

    Friend WithEvents RadioButton2_11 As RadioButton

    Friend WithEvents RadioButton2_12 As RadioButton

    Friend WithEvents RadioButton2_13 As RadioButton

    Friend WithEvents RadioButton2_14 As RadioButton

    Friend WithEvents RadioButtonSonota As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TextNini As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label5 As Label
End Class
