<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ftth = New System.Windows.Forms.RadioButton
        Me.twoWire = New System.Windows.Forms.RadioButton
        Me.ka = New System.Windows.Forms.RadioButton
        Me.money = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.time = New System.Windows.Forms.Label
        Me.ye = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.months = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.use = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ftth)
        Me.GroupBox1.Controls.Add(Me.twoWire)
        Me.GroupBox1.Controls.Add(Me.ka)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 152)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ご利用になる種類"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(113, 122)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "確定"
        '
        'ftth
        '
        Me.ftth.AutoSize = True
        Me.ftth.Location = New System.Drawing.Point(7, 65)
        Me.ftth.Name = "ftth"
        Me.ftth.Size = New System.Drawing.Size(177, 16)
        Me.ftth.TabIndex = 2
        Me.ftth.Text = "4線式メタルケーブル・光ファイバー"
        '
        'twoWire
        '
        Me.twoWire.AutoSize = True
        Me.twoWire.Location = New System.Drawing.Point(7, 42)
        Me.twoWire.Name = "twoWire"
        Me.twoWire.Size = New System.Drawing.Size(181, 16)
        Me.twoWire.TabIndex = 1
        Me.twoWire.Text = "2線式メタルケーブル・着信用電話"
        '
        'ka
        '
        Me.ka.AutoSize = True
        Me.ka.Location = New System.Drawing.Point(7, 19)
        Me.ka.Name = "ka"
        Me.ka.Size = New System.Drawing.Size(162, 16)
        Me.ka.TabIndex = 0
        Me.ka.Text = "加入電話・INSネット64・ISDN"
        '
        'money
        '
        Me.money.Location = New System.Drawing.Point(40, 193)
        Me.money.Name = "money"
        Me.money.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "必要な電話加入権の料金は"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(147, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "円です。"
        '
        'time
        '
        Me.time.AutoSize = True
        Me.time.Location = New System.Drawing.Point(237, 13)
        Me.time.Name = "time"
        Me.time.Size = New System.Drawing.Size(221, 14)
        Me.time.TabIndex = 4
        Me.time.Text = "どれくらいの期間電話をお使いになりますか？"
        '
        'ye
        '
        Me.ye.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ye.Location = New System.Drawing.Point(237, 34)
        Me.ye.Name = "ye"
        Me.ye.Size = New System.Drawing.Size(52, 28)
        Me.ye.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(296, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "年"
        '
        'months
        '
        Me.months.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.months.Location = New System.Drawing.Point(320, 34)
        Me.months.Name = "months"
        Me.months.Size = New System.Drawing.Size(54, 28)
        Me.months.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(381, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "ヶ月"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(413, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 30)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "確定"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 14)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "利用期間は"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(147, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 14)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "ヶ月です。"
        '
        'use
        '
        Me.use.Location = New System.Drawing.Point(40, 243)
        Me.use.Name = "use"
        Me.use.TabIndex = 12
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(256, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(10, 19)
        Me.TextBox1.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(237, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 116)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "結果"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(190, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 14)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "円支払うことになります。"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox4.Location = New System.Drawing.Point(83, 76)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 81)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 14)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "の間に、総額"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(282, 58)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 14)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "ヶ月"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(206, 55)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 1, 1, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(74, 19)
        Me.TextBox3.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 60)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(199, 14)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "加入電話･ライトプランに加入した場合、"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(144, 39)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(167, 14)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "の施設設置負担金がかかります。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(263, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 14)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "円"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox2.Location = New System.Drawing.Point(156, 13)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "加入電話に加入した場合、"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(237, 75)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(221, 35)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "調査"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(555, 281)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.use)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.months)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ye)
        Me.Controls.Add(Me.time)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.money)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form1"
        Me.Text = "電話加入権どっちがお得！？を検索するソフト　"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ftth As System.Windows.Forms.RadioButton
    Friend WithEvents twoWire As System.Windows.Forms.RadioButton
    Friend WithEvents ka As System.Windows.Forms.RadioButton
    Friend WithEvents money As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents time As System.Windows.Forms.Label
    Friend WithEvents ye As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents months As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents use As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
