<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(78, 57)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "車種 :"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"普通輕型機車(1~50cc/1.34~5.0馬力(含))", "普通重型機車(50.1~250cc/5~40馬力(含))"})
        Me.ComboBox1.Location = New System.Drawing.Point(144, 54)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 30)
        Me.ComboBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(510, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 22)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "保險期間 :"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"一年期(12個月)", "二年期(24個月)", "短期試算"})
        Me.ComboBox2.Location = New System.Drawing.Point(615, 54)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 30)
        Me.ComboBox2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(952, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 22)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "任意險費率別 :"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"費率:2020年"})
        Me.ComboBox3.Location = New System.Drawing.Point(1097, 60)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 30)
        Me.ComboBox3.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "強制險(01)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(118, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 22)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "主險"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox2.Location = New System.Drawing.Point(168, 182)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(185, 26)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "汽車限額車對車碰撞"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(163, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 22)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "折舊後保額萬 保險金額"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"6", "5", "4", "3", "2", "1"})
        Me.ComboBox4.Location = New System.Drawing.Point(353, 209)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(41, 30)
        Me.ComboBox4.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(400, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 22)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "萬"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox1.Location = New System.Drawing.Point(168, 123)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(134, 26)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "強制責任保險"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(164, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(268, 22)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "每一人傷害20萬 每一人死殘200萬"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 22)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "車損險(02)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(118, 183)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 22)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "主險"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(101, 252)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 22)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "附加險"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox3.Location = New System.Drawing.Point(168, 252)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(117, 26)
        Me.CheckBox3.TabIndex = 17
        Me.CheckBox3.Text = "車體免追償"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(21, 290)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 22)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "責任險(04)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(118, 293)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 22)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "主險"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox4.Location = New System.Drawing.Point(167, 292)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(175, 26)
        Me.CheckBox4.TabIndex = 20
        Me.CheckBox4.Text = "第三人責任險-體傷"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(164, 322)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(146, 22)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "每一人體傷或死亡"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"30", "50", "100", "150", "200", "250", "300", "350", "400", "450", "500"})
        Me.ComboBox5.Location = New System.Drawing.Point(311, 319)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(49, 30)
        Me.ComboBox5.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(366, 322)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(201, 22)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "萬 每事故傷害保險金額為"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"2"})
        Me.ComboBox6.Location = New System.Drawing.Point(573, 319)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(44, 30)
        Me.ComboBox6.TabIndex = 24
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(623, 322)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(201, 22)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "倍 總額上限400萬 自負額"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"0"})
        Me.ComboBox7.Location = New System.Drawing.Point(830, 319)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(37, 30)
        Me.ComboBox7.TabIndex = 26
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox5.Location = New System.Drawing.Point(167, 355)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(175, 26)
        Me.CheckBox5.TabIndex = 27
        Me.CheckBox5.Text = "第三人責任險-財損"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(164, 385)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 22)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "每一事故財損"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "150", "200", "250", "300", "350", "400", "450", "500", "550", "600"})
        Me.ComboBox8.Location = New System.Drawing.Point(281, 381)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(49, 30)
        Me.ComboBox8.TabIndex = 29
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(336, 385)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 22)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "萬 自負額"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"0"})
        Me.ComboBox9.Location = New System.Drawing.Point(424, 382)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(44, 30)
        Me.ComboBox9.TabIndex = 31
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox6.Location = New System.Drawing.Point(167, 492)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(192, 26)
        Me.CheckBox6.TabIndex = 32
        Me.CheckBox6.Text = "機車第三人責任-財損"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(357, 493)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 22)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "每一事故財損"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"10", "20", "30", "50", "80", "100", "200"})
        Me.ComboBox10.Location = New System.Drawing.Point(475, 486)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(49, 30)
        Me.ComboBox10.TabIndex = 34
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(530, 494)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 22)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "萬"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox7.Location = New System.Drawing.Point(168, 526)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(151, 26)
        Me.CheckBox7.TabIndex = 36
        Me.CheckBox7.Text = "乘客體傷責任險"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(163, 556)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(112, 22)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "每一乘客體傷"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"50", "100", "150", "200", "300", "400", "500"})
        Me.ComboBox11.Location = New System.Drawing.Point(281, 553)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(49, 30)
        Me.ComboBox11.TabIndex = 38
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(336, 556)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(214, 22)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "萬 每一額外事故總額200萬"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox8.Location = New System.Drawing.Point(168, 591)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(243, 26)
        Me.CheckBox8.TabIndex = 40
        Me.CheckBox8.Text = "交通事故傷害險-含住院日額"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(163, 621)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(146, 22)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "每一人死亡或失能"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "100", "200", "250", "300", "350", "400", "450", "500"})
        Me.ComboBox12.Location = New System.Drawing.Point(315, 618)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(49, 30)
        Me.ComboBox12.TabIndex = 42
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(370, 621)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(99, 22)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "萬 承保一人"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox9.Location = New System.Drawing.Point(167, 656)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(260, 26)
        Me.CheckBox9.TabIndex = 44
        Me.CheckBox9.Text = "交通事故傷害險-不含住院日額"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "100", "200", "250", "300", "350", "400", "450", "500"})
        Me.ComboBox13.Location = New System.Drawing.Point(311, 683)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(49, 30)
        Me.ComboBox13.TabIndex = 45
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(164, 686)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(146, 22)
        Me.Label25.TabIndex = 46
        Me.Label25.Text = "每一人死亡或失能"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(370, 686)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(99, 22)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "萬 承保一人"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox10.Location = New System.Drawing.Point(168, 721)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(246, 26)
        Me.CheckBox10.TabIndex = 48
        Me.CheckBox10.Text = "單一事故駕駛人傷害險(機車)"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(164, 751)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(306, 22)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "每一人體傷醫療20萬 每一人失能或死亡"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"200"})
        Me.ComboBox14.Location = New System.Drawing.Point(476, 748)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(51, 30)
        Me.ComboBox14.TabIndex = 50
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(533, 751)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(180, 22)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "萬 每一事故保額200萬"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox11.Location = New System.Drawing.Point(880, 138)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(212, 26)
        Me.CheckBox11.TabIndex = 52
        Me.CheckBox11.Text = "駕駛人傷害險(實支實付)"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(876, 168)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(224, 22)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "傷害醫療保險金額(實支實付)"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "10", "20"})
        Me.ComboBox15.Location = New System.Drawing.Point(1102, 165)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(48, 30)
        Me.ComboBox15.TabIndex = 54
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(1156, 168)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(235, 22)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "萬 每一人死亡或失能保險金額"
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"100", "150", "200", "250", "300", "350", "400", "450", "500", "550", "600", "650", "700", "750", "800", "850", "900", "950", "1000"})
        Me.ComboBox16.Location = New System.Drawing.Point(1397, 165)
        Me.ComboBox16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(47, 30)
        Me.ComboBox16.TabIndex = 56
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(1450, 168)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 22)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "萬"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox12.Location = New System.Drawing.Point(880, 194)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(158, 26)
        Me.CheckBox12.TabIndex = 58
        Me.CheckBox12.Text = "超額責任險-甲式"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(876, 224)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 22)
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "範圍"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"不含酒償"})
        Me.ComboBox17.Location = New System.Drawing.Point(926, 221)
        Me.ComboBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(51, 30)
        Me.ComboBox17.TabIndex = 60
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(983, 224)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(197, 22)
        Me.Label33.TabIndex = 61
        Me.Label33.Text = "保險期間內累計給付上限"
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"300", "500", "1000"})
        Me.ComboBox18.Location = New System.Drawing.Point(1186, 221)
        Me.ComboBox18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(46, 30)
        Me.ComboBox18.TabIndex = 62
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox13.Location = New System.Drawing.Point(879, 259)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(168, 26)
        Me.CheckBox13.TabIndex = 63
        Me.CheckBox13.Text = "1超額責任險-乙式"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(876, 296)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 22)
        Me.Label34.TabIndex = 64
        Me.Label34.Text = "範圍"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"不含酒償"})
        Me.ComboBox19.Location = New System.Drawing.Point(926, 293)
        Me.ComboBox19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(51, 30)
        Me.ComboBox19.TabIndex = 65
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(983, 293)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(197, 22)
        Me.Label35.TabIndex = 66
        Me.Label35.Text = "保險期間內累計給付上限"
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"300", "500", "1000"})
        Me.ComboBox20.Location = New System.Drawing.Point(1186, 290)
        Me.ComboBox20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(44, 30)
        Me.ComboBox20.TabIndex = 67
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(1238, 224)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 22)
        Me.Label36.TabIndex = 68
        Me.Label36.Text = "萬"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(1238, 293)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 22)
        Me.Label37.TabIndex = 69
        Me.Label37.Text = "萬"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(174, 1063)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(168, 26)
        Me.CheckBox14.TabIndex = 70
        Me.CheckBox14.Text = "2超額責任險-乙式"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(174, 1092)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 22)
        Me.Label38.TabIndex = 71
        Me.Label38.Text = "範圍"
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"不含酒償"})
        Me.ComboBox21.Location = New System.Drawing.Point(222, 1088)
        Me.ComboBox21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(51, 30)
        Me.ComboBox21.TabIndex = 72
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(279, 1092)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(146, 22)
        Me.Label39.TabIndex = 73
        Me.Label39.Text = "每一事故最高上限"
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"300", "500", "1000"})
        Me.ComboBox22.Location = New System.Drawing.Point(454, 1088)
        Me.ComboBox22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(54, 30)
        Me.ComboBox22.TabIndex = 74
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(515, 1092)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 22)
        Me.Label40.TabIndex = 75
        Me.Label40.Text = "萬"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(912, 355)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(91, 22)
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "責任險(04)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(1026, 355)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(61, 22)
        Me.Label42.TabIndex = 77
        Me.Label42.Text = "附加險"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox15.Location = New System.Drawing.Point(1102, 355)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(158, 26)
        Me.CheckBox15.TabIndex = 78
        Me.CheckBox15.Text = "慰問金保險-乙型"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(1102, 389)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(228, 22)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = "每一人死亡5萬 每一事故總額"
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"5", "10"})
        Me.ComboBox23.Location = New System.Drawing.Point(1336, 386)
        Me.ComboBox23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(40, 30)
        Me.ComboBox23.TabIndex = 80
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(1385, 389)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(27, 22)
        Me.Label44.TabIndex = 81
        Me.Label44.Text = "萬"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox16.Location = New System.Drawing.Point(1102, 424)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(209, 26)
        Me.CheckBox16.TabIndex = 82
        Me.CheckBox16.Text = "機車第三人責任-慰問金"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(1102, 459)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(255, 22)
        Me.Label45.TabIndex = 83
        Me.Label45.Text = "每一人死亡5萬 每一事故總額5萬"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox17.Location = New System.Drawing.Point(1102, 488)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(158, 26)
        Me.CheckBox17.TabIndex = 84
        Me.CheckBox17.Text = "慰問金保險-甲型"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(1105, 518)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(228, 22)
        Me.Label46.TabIndex = 85
        Me.Label46.Text = "每一人死亡5萬 每一事故總額"
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"5", "10"})
        Me.ComboBox24.Location = New System.Drawing.Point(1338, 515)
        Me.ComboBox24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(41, 30)
        Me.ComboBox24.TabIndex = 86
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(1385, 518)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(27, 22)
        Me.Label47.TabIndex = 87
        Me.Label47.Text = "萬"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(912, 562)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(61, 22)
        Me.Label48.TabIndex = 88
        Me.Label48.Text = "竊盜險"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(1039, 563)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(44, 22)
        Me.Label49.TabIndex = 89
        Me.Label49.Text = "主險"
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox18.Location = New System.Drawing.Point(1098, 562)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(185, 26)
        Me.CheckBox18.TabIndex = 90
        Me.CheckBox18.Text = "機車整車失竊損失險"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(1098, 595)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(184, 22)
        Me.Label50.TabIndex = 91
        Me.Label50.Text = "折舊後保額萬 保險金額"
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"5"})
        Me.ComboBox25.Location = New System.Drawing.Point(1288, 589)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(37, 30)
        Me.ComboBox25.TabIndex = 92
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(1335, 595)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 22)
        Me.Label51.TabIndex = 93
        Me.Label51.Text = "萬"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(1022, 627)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(61, 22)
        Me.Label52.TabIndex = 94
        Me.Label52.Text = "附加險"
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox19.Location = New System.Drawing.Point(1098, 626)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(151, 26)
        Me.CheckBox19.TabIndex = 95
        Me.CheckBox19.Text = "交通費用附加險"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(1101, 655)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(44, 22)
        Me.Label53.TabIndex = 96
        Me.Label53.Text = "日額"
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"1000", "900", "800", "700", "600", "500", "400", "300", "200", "100"})
        Me.ComboBox26.Location = New System.Drawing.Point(1151, 652)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(44, 30)
        Me.ComboBox26.TabIndex = 97
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(1201, 656)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(135, 22)
        Me.Label54.TabIndex = 98
        Me.Label54.Text = "保險金額3000元"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1236, 748)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 30)
        Me.TextBox1.TabIndex = 99
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(1131, 751)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(99, 22)
        Me.Label55.TabIndex = 100
        Me.Label55.Text = "保費總和為:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(787, 756)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(146, 22)
        Me.Label56.TabIndex = 103
        Me.Label56.Text = "行動道路危險評估"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(986, 756)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(61, 22)
        Me.Label57.TabIndex = 104
        Me.Label57.Text = "級危險"
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox20.Location = New System.Drawing.Point(167, 418)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(209, 26)
        Me.CheckBox20.TabIndex = 105
        Me.CheckBox20.Text = "機車第三人責任險-傷害"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(164, 459)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(146, 22)
        Me.Label58.TabIndex = 106
        Me.Label58.Text = "每一人體傷或死亡"
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"30", "50", "100", "200", "300"})
        Me.ComboBox28.Location = New System.Drawing.Point(306, 455)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(53, 30)
        Me.ComboBox28.TabIndex = 107
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(366, 459)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 22)
        Me.Label59.TabIndex = 108
        Me.Label59.Text = "萬 倍數"
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"2"})
        Me.ComboBox29.Location = New System.Drawing.Point(437, 455)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(33, 30)
        Me.ComboBox29.TabIndex = 109
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(476, 460)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(180, 22)
        Me.Label60.TabIndex = 110
        Me.Label60.Text = "倍 每一事故總額600萬"
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"10", "9", "8", "7", "6", "5", "4", "3", "2", "1", "0", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.ComboBox27.Location = New System.Drawing.Point(939, 753)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(49, 30)
        Me.ComboBox27.TabIndex = 111
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1342, 750)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 23)
        Me.Button1.TabIndex = 112
        Me.Button1.Text = "開始試算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1603, 964)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox27)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.ComboBox29)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.ComboBox28)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.ComboBox26)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.ComboBox25)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.ComboBox24)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.ComboBox23)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.ComboBox22)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.ComboBox21)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ComboBox20)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.ComboBox19)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.ComboBox18)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("微軟正黑體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "機車險輸入投保資料"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Label14 As Label
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents Label17 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Label19 As Label
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents Label21 As Label
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents Label23 As Label
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents Label24 As Label
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents Label27 As Label
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents Label28 As Label
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents Label29 As Label
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents Label31 As Label
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents Label32 As Label
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents Label33 As Label
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents Label34 As Label
    Friend WithEvents ComboBox19 As ComboBox
    Friend WithEvents Label35 As Label
    Friend WithEvents ComboBox20 As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents Label38 As Label
    Friend WithEvents ComboBox21 As ComboBox
    Friend WithEvents Label39 As Label
    Friend WithEvents ComboBox22 As ComboBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents Label43 As Label
    Friend WithEvents ComboBox23 As ComboBox
    Friend WithEvents Label44 As Label
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents Label45 As Label
    Friend WithEvents CheckBox17 As CheckBox
    Friend WithEvents Label46 As Label
    Friend WithEvents ComboBox24 As ComboBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents CheckBox18 As CheckBox
    Friend WithEvents Label50 As Label
    Friend WithEvents ComboBox25 As ComboBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents Label53 As Label
    Friend WithEvents ComboBox26 As ComboBox
    Friend WithEvents Label54 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents CheckBox20 As CheckBox
    Friend WithEvents Label58 As Label
    Friend WithEvents ComboBox28 As ComboBox
    Friend WithEvents Label59 As Label
    Friend WithEvents ComboBox29 As ComboBox
    Friend WithEvents Label60 As Label
    Friend WithEvents ComboBox27 As ComboBox
    Friend WithEvents Button1 As Button
End Class
