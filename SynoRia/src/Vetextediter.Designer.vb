<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vetextediter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SkinButton1 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton2 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton3 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton4 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton5 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton6 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton7 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton8 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton9 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton10 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton11 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton12 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton13 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton14 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton15 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton16 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton17 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton18 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton19 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton20 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton21 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton22 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton23 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton24 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton25 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton26 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton27 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton28 = New CCWin.SkinControl.SkinButton()
        Me.SkinButton29 = New CCWin.SkinControl.SkinButton()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(454, 353)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(75, 21)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"默认", "白色", "黑色", "同线型", "同线宽颜色", "7色", "1红", "2黄", "3绿", "4青", "5蓝", "6紫", "8灰"})
        Me.ComboBox1.Location = New System.Drawing.Point(454, 325)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox1.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(322, 333)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "文字颜色："
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(195, 291)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "设置所有"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(67, 291)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "设置选中"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 333)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "文字点："
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"中", "上", "下"})
        Me.ComboBox2.Location = New System.Drawing.Point(67, 325)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox2.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 307)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "对齐样式"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"左", "中", "右"})
        Me.ComboBox3.Location = New System.Drawing.Point(67, 299)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox3.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "高度："
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(68, 11)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(74, 21)
        Me.TextBox1.TabIndex = 15
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(327, 12)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(101, 21)
        Me.TextBox3.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(261, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "旋转："
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(531, 12)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(74, 21)
        Me.TextBox4.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(496, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "高宽："
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(339, 353)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(84, 21)
        Me.TextBox5.TabIndex = 32
        Me.TextBox5.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(322, 307)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "文字样式：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(379, 299)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox4.TabIndex = 33
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(499, 300)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox5.TabIndex = 34
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(580, 300)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox6.TabIndex = 35
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"0(a1,a2),2(a1,a2,a3),4(a1,a2,a3,a4)", "3(L1,L2,L3),4(L1,L2,L3,L4)", "5(a1-b1-d,a2-b2-d),7(a1-b1-d,a2-b2-d,a3-b2-d),9(a1-b1-d,a2-b2-d,a3-b2-d,a4-b3-d)", "6(L1:,L2:,L3:),7(L1:,L2:,L3:,L4:)"})
        Me.ComboBox7.Location = New System.Drawing.Point(67, 352)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(229, 20)
        Me.ComboBox7.TabIndex = 36
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"无均布", "与首个均布", "与上个均布"})
        Me.ComboBox8.Location = New System.Drawing.Point(499, 326)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox8.TabIndex = 37
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"无均布", "与首个均布", "与上个均布"})
        Me.ComboBox9.Location = New System.Drawing.Point(580, 326)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox9.TabIndex = 38
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(366, 249)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(129, 23)
        Me.Button5.TabIndex = 39
        Me.Button5.Text = "内文单行->多行"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(508, 249)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(129, 23)
        Me.Button6.TabIndex = 40
        Me.Button6.Text = "内文多行->单行"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(366, 219)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(129, 23)
        Me.Button7.TabIndex = 41
        Me.Button7.Text = "智能分解"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Location = New System.Drawing.Point(327, 38)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox2.TabIndex = 47
        Me.CheckBox2.Text = "闭合"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(304, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(311, 12)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "※※＊＠无＊※＊※＊" & Global.Microsoft.VisualBasic.ChrW(8220) & "\" & Global.Microsoft.VisualBasic.ChrW(8221) & "分成行，" & Global.Microsoft.VisualBasic.ChrW(8220) & "｜" & Global.Microsoft.VisualBasic.ChrW(8221) & "分成列，＃０＃轴标分隔符Ⅰ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(302, 237)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(331, 12)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "※※＊＠有＊※＊※＊" & Global.Microsoft.VisualBasic.ChrW(8220) & "\" & Global.Microsoft.VisualBasic.ChrW(8221) & "分成行，" & Global.Microsoft.VisualBasic.ChrW(8220) & "｜" & Global.Microsoft.VisualBasic.ChrW(8221) & "分成列，＃０＃轴标分隔符Ⅰ"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(2, 38)
        Me.RichTextBox1.Multiline = True
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(306, 191)
        Me.RichTextBox1.TabIndex = 51
        Me.RichTextBox1.WordWrap = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(327, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(310, 145)
        Me.Button2.TabIndex = 52
        Me.Button2.Text = "文字框"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(67, 249)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(229, 37)
        Me.Button8.TabIndex = 54
        Me.Button8.Text = "设定文字自动扩大倍数"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(67, 221)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton1.TabIndex = 55
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "选中行"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(146, 221)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.TabIndex = 56
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "全行数"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 235)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(46, 20)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "此行"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'SkinButton1
        '
        Me.SkinButton1.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.SkinButton1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.SkinButton1.ForeColor = System.Drawing.Color.Black
        Me.SkinButton1.Location = New System.Drawing.Point(67, 378)
        Me.SkinButton1.Name = "SkinButton1"
        Me.SkinButton1.RoundColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.SkinButton1.Size = New System.Drawing.Size(229, 22)
        Me.SkinButton1.TabIndex = 57
        Me.SkinButton1.Text = "说明"
        Me.SkinButton1.UseVisualStyleBackColor = False
        '
        'SkinButton2
        '
        Me.SkinButton2.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton2.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton2.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton2.Location = New System.Drawing.Point(508, 378)
        Me.SkinButton2.Name = "SkinButton2"
        Me.SkinButton2.RoundColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton2.Size = New System.Drawing.Size(129, 22)
        Me.SkinButton2.TabIndex = 58
        Me.SkinButton2.Text = "关闭"
        Me.SkinButton2.UseVisualStyleBackColor = False
        '
        'SkinButton3
        '
        Me.SkinButton3.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton3.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton3.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton3.Location = New System.Drawing.Point(67, 272)
        Me.SkinButton3.Name = "SkinButton3"
        Me.SkinButton3.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton3.Size = New System.Drawing.Size(229, 23)
        Me.SkinButton3.TabIndex = 59
        Me.SkinButton3.Text = "文字样式＠"
        Me.SkinButton3.UseVisualStyleBackColor = False
        '
        'SkinButton4
        '
        Me.SkinButton4.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton4.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton4.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton4.Location = New System.Drawing.Point(146, 1)
        Me.SkinButton4.Name = "SkinButton4"
        Me.SkinButton4.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton4.Size = New System.Drawing.Size(150, 24)
        Me.SkinButton4.TabIndex = 60
        Me.SkinButton4.Text = "＠文字切割"
        Me.SkinButton4.UseVisualStyleBackColor = False
        '
        'SkinButton5
        '
        Me.SkinButton5.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton5.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton5.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton5.Location = New System.Drawing.Point(67, 324)
        Me.SkinButton5.Name = "SkinButton5"
        Me.SkinButton5.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton5.Size = New System.Drawing.Size(75, 22)
        Me.SkinButton5.TabIndex = 61
        Me.SkinButton5.Text = "＠文字对齐样式"
        Me.SkinButton5.UseVisualStyleBackColor = False
        '
        'SkinButton6
        '
        Me.SkinButton6.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton6.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton6.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton6.Location = New System.Drawing.Point(508, 300)
        Me.SkinButton6.Name = "SkinButton6"
        Me.SkinButton6.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton6.Size = New System.Drawing.Size(66, 22)
        Me.SkinButton6.TabIndex = 62
        Me.SkinButton6.Text = "＠起始宽"
        Me.SkinButton6.UseVisualStyleBackColor = False
        '
        'SkinButton7
        '
        Me.SkinButton7.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton7.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton7.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton7.Location = New System.Drawing.Point(580, 300)
        Me.SkinButton7.Name = "SkinButton7"
        Me.SkinButton7.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton7.Size = New System.Drawing.Size(75, 22)
        Me.SkinButton7.TabIndex = 63
        Me.SkinButton7.Text = "＠截止宽"
        Me.SkinButton7.UseVisualStyleBackColor = False
        '
        'SkinButton8
        '
        Me.SkinButton8.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton8.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton8.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton8.Location = New System.Drawing.Point(508, 326)
        Me.SkinButton8.Name = "SkinButton8"
        Me.SkinButton8.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton8.Size = New System.Drawing.Size(66, 22)
        Me.SkinButton8.TabIndex = 64
        Me.SkinButton8.Text = "＠起始字距"
        Me.SkinButton8.UseVisualStyleBackColor = False
        '
        'SkinButton9
        '
        Me.SkinButton9.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton9.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton9.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton9.Location = New System.Drawing.Point(580, 326)
        Me.SkinButton9.Name = "SkinButton9"
        Me.SkinButton9.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton9.Size = New System.Drawing.Size(75, 22)
        Me.SkinButton9.TabIndex = 65
        Me.SkinButton9.Text = "＠截止字距"
        Me.SkinButton9.UseVisualStyleBackColor = False
        '
        'SkinButton10
        '
        Me.SkinButton10.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton10.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton10.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton10.Location = New System.Drawing.Point(366, 219)
        Me.SkinButton10.Name = "SkinButton10"
        Me.SkinButton10.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton10.Size = New System.Drawing.Size(129, 23)
        Me.SkinButton10.TabIndex = 66
        Me.SkinButton10.Text = "智能分解:每行一个元素"
        Me.SkinButton10.UseVisualStyleBackColor = False
        '
        'SkinButton11
        '
        Me.SkinButton11.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton11.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton11.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton11.Location = New System.Drawing.Point(508, 274)
        Me.SkinButton11.Name = "SkinButton11"
        Me.SkinButton11.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton11.Size = New System.Drawing.Size(129, 23)
        Me.SkinButton11.TabIndex = 67
        Me.SkinButton11.Text = "内文单行->多行"
        Me.SkinButton11.UseVisualStyleBackColor = False
        '
        'SkinButton12
        '
        Me.SkinButton12.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton12.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton12.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton12.Location = New System.Drawing.Point(508, 249)
        Me.SkinButton12.Name = "SkinButton12"
        Me.SkinButton12.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton12.Size = New System.Drawing.Size(129, 23)
        Me.SkinButton12.TabIndex = 68
        Me.SkinButton12.Text = "内文多行->单行"
        Me.SkinButton12.UseVisualStyleBackColor = False
        '
        'SkinButton13
        '
        Me.SkinButton13.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton13.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton13.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton13.Location = New System.Drawing.Point(380, 298)
        Me.SkinButton13.Name = "SkinButton13"
        Me.SkinButton13.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton13.Size = New System.Drawing.Size(111, 23)
        Me.SkinButton13.TabIndex = 69
        Me.SkinButton13.Text = "＠文字字体"
        Me.SkinButton13.UseVisualStyleBackColor = False
        '
        'SkinButton14
        '
        Me.SkinButton14.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton14.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton14.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton14.Location = New System.Drawing.Point(67, 351)
        Me.SkinButton14.Name = "SkinButton14"
        Me.SkinButton14.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton14.Size = New System.Drawing.Size(65, 22)
        Me.SkinButton14.TabIndex = 70
        Me.SkinButton14.Text = "阵列样式"
        Me.SkinButton14.UseVisualStyleBackColor = False
        '
        'SkinButton15
        '
        Me.SkinButton15.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton15.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton15.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton15.Location = New System.Drawing.Point(411, 299)
        Me.SkinButton15.Name = "SkinButton15"
        Me.SkinButton15.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton15.Size = New System.Drawing.Size(30, 22)
        Me.SkinButton15.TabIndex = 71
        Me.SkinButton15.Text = "字高"
        Me.SkinButton15.UseVisualStyleBackColor = False
        '
        'SkinButton16
        '
        Me.SkinButton16.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton16.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton16.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton16.Location = New System.Drawing.Point(366, 300)
        Me.SkinButton16.Name = "SkinButton16"
        Me.SkinButton16.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton16.Size = New System.Drawing.Size(45, 22)
        Me.SkinButton16.TabIndex = 72
        Me.SkinButton16.Text = "宽比例"
        Me.SkinButton16.UseVisualStyleBackColor = False
        '
        'SkinButton17
        '
        Me.SkinButton17.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton17.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton17.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton17.Location = New System.Drawing.Point(327, 274)
        Me.SkinButton17.Name = "SkinButton17"
        Me.SkinButton17.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton17.Size = New System.Drawing.Size(176, 23)
        Me.SkinButton17.TabIndex = 73
        Me.SkinButton17.Text = "※※＊＠无＊※＊※＊" & Global.Microsoft.VisualBasic.ChrW(8220) & "\" & Global.Microsoft.VisualBasic.ChrW(8221) & "分成行，" & Global.Microsoft.VisualBasic.ChrW(8220) & "｜" & Global.Microsoft.VisualBasic.ChrW(8221) & "分成列，＃０＃轴标分隔符,Ⅰ"
        Me.SkinButton17.UseVisualStyleBackColor = False
        '
        'SkinButton18
        '
        Me.SkinButton18.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton18.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton18.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton18.Location = New System.Drawing.Point(275, 1)
        Me.SkinButton18.Name = "SkinButton18"
        Me.SkinButton18.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton18.Size = New System.Drawing.Size(362, 24)
        Me.SkinButton18.TabIndex = 74
        Me.SkinButton18.Text = "＠文字  如：#@ABC$%"
        Me.SkinButton18.UseVisualStyleBackColor = False
        '
        'SkinButton19
        '
        Me.SkinButton19.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton19.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton19.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton19.Location = New System.Drawing.Point(67, 295)
        Me.SkinButton19.Name = "SkinButton19"
        Me.SkinButton19.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton19.Size = New System.Drawing.Size(306, 57)
        Me.SkinButton19.TabIndex = 75
        Me.SkinButton19.Text = "文字对齐＠"
        Me.SkinButton19.UseVisualStyleBackColor = False
        '
        'SkinButton20
        '
        Me.SkinButton20.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton20.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton20.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton20.Location = New System.Drawing.Point(585, 375)
        Me.SkinButton20.Name = "SkinButton20"
        Me.SkinButton20.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton20.Size = New System.Drawing.Size(52, 23)
        Me.SkinButton20.TabIndex = 76
        Me.SkinButton20.Text = "微软雅黑"
        Me.SkinButton20.UseVisualStyleBackColor = False
        '
        'SkinButton21
        '
        Me.SkinButton21.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton21.BaseColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SkinButton21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton21.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton21.Location = New System.Drawing.Point(529, 378)
        Me.SkinButton21.Name = "SkinButton21"
        Me.SkinButton21.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton21.Size = New System.Drawing.Size(52, 23)
        Me.SkinButton21.TabIndex = 77
        Me.SkinButton21.Text = "新建"
        Me.SkinButton21.UseVisualStyleBackColor = False
        '
        'SkinButton22
        '
        Me.SkinButton22.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton22.BaseColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SkinButton22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton22.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton22.Location = New System.Drawing.Point(453, 378)
        Me.SkinButton22.Name = "SkinButton22"
        Me.SkinButton22.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton22.Size = New System.Drawing.Size(52, 23)
        Me.SkinButton22.TabIndex = 78
        Me.SkinButton22.Text = "删除"
        Me.SkinButton22.UseVisualStyleBackColor = False
        '
        'SkinButton23
        '
        Me.SkinButton23.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton23.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinButton23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.SkinButton23.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton23.Location = New System.Drawing.Point(326, 300)
        Me.SkinButton23.Name = "SkinButton23"
        Me.SkinButton23.RoundColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SkinButton23.Size = New System.Drawing.Size(38, 22)
        Me.SkinButton23.TabIndex = 79
        Me.SkinButton23.Text = "旋转"
        Me.SkinButton23.UseVisualStyleBackColor = False
        '
        'SkinButton24
        '
        Me.SkinButton24.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton24.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton24.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton24.Location = New System.Drawing.Point(585, 353)
        Me.SkinButton24.Name = "SkinButton24"
        Me.SkinButton24.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton24.Size = New System.Drawing.Size(52, 23)
        Me.SkinButton24.TabIndex = 80
        Me.SkinButton24.Text = "微软雅黑"
        Me.SkinButton24.UseVisualStyleBackColor = False
        '
        'SkinButton25
        '
        Me.SkinButton25.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton25.BaseColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SkinButton25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton25.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton25.Location = New System.Drawing.Point(529, 353)
        Me.SkinButton25.Name = "SkinButton25"
        Me.SkinButton25.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton25.Size = New System.Drawing.Size(52, 23)
        Me.SkinButton25.TabIndex = 81
        Me.SkinButton25.Text = "新建"
        Me.SkinButton25.UseVisualStyleBackColor = False
        '
        'SkinButton26
        '
        Me.SkinButton26.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton26.BaseColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SkinButton26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton26.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton26.Location = New System.Drawing.Point(453, 353)
        Me.SkinButton26.Name = "SkinButton26"
        Me.SkinButton26.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton26.Size = New System.Drawing.Size(52, 23)
        Me.SkinButton26.TabIndex = 82
        Me.SkinButton26.Text = "删除"
        Me.SkinButton26.UseVisualStyleBackColor = False
        '
        'SkinButton27
        '
        Me.SkinButton27.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton27.BaseColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.SkinButton27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton27.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton27.Location = New System.Drawing.Point(102, 378)
        Me.SkinButton27.Name = "SkinButton27"
        Me.SkinButton27.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton27.Size = New System.Drawing.Size(194, 22)
        Me.SkinButton27.TabIndex = 83
        Me.SkinButton27.Text = "字体更新"
        Me.SkinButton27.UseVisualStyleBackColor = False
        '
        'SkinButton28
        '
        Me.SkinButton28.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton28.BaseColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SkinButton28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton28.ForeColor = System.Drawing.Color.White
        Me.SkinButton28.Location = New System.Drawing.Point(583, 274)
        Me.SkinButton28.Name = "SkinButton28"
        Me.SkinButton28.RoundColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.SkinButton28.Size = New System.Drawing.Size(74, 23)
        Me.SkinButton28.TabIndex = 84
        Me.SkinButton28.Text = "切换"
        Me.SkinButton28.UseVisualStyleBackColor = False
        '
        'SkinButton29
        '
        Me.SkinButton29.BackColor = System.Drawing.Color.Transparent
        Me.SkinButton29.BaseColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.SkinButton29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.SkinButton29.ForeColor = System.Drawing.Color.Empty
        Me.SkinButton29.Location = New System.Drawing.Point(275, 274)
        Me.SkinButton29.Name = "SkinButton29"
        Me.SkinButton29.RoundColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.SkinButton29.Size = New System.Drawing.Size(32, 23)
        Me.SkinButton29.TabIndex = 85
        Me.SkinButton29.Text = "…"
        Me.SkinButton29.UseVisualStyleBackColor = False
        '
        'Vetextediter
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(644, 407)
        Me.Controls.Add(Me.SkinButton29)
        Me.Controls.Add(Me.SkinButton28)
        Me.Controls.Add(Me.SkinButton27)
        Me.Controls.Add(Me.SkinButton26)
        Me.Controls.Add(Me.SkinButton25)
        Me.Controls.Add(Me.SkinButton24)
        Me.Controls.Add(Me.SkinButton23)
        Me.Controls.Add(Me.SkinButton22)
        Me.Controls.Add(Me.SkinButton21)
        Me.Controls.Add(Me.SkinButton20)
        Me.Controls.Add(Me.SkinButton19)
        Me.Controls.Add(Me.SkinButton18)
        Me.Controls.Add(Me.SkinButton17)
        Me.Controls.Add(Me.SkinButton16)
        Me.Controls.Add(Me.SkinButton15)
        Me.Controls.Add(Me.SkinButton14)
        Me.Controls.Add(Me.SkinButton13)
        Me.Controls.Add(Me.SkinButton12)
        Me.Controls.Add(Me.SkinButton11)
        Me.Controls.Add(Me.SkinButton10)
        Me.Controls.Add(Me.SkinButton9)
        Me.Controls.Add(Me.SkinButton8)
        Me.Controls.Add(Me.SkinButton7)
        Me.Controls.Add(Me.SkinButton6)
        Me.Controls.Add(Me.SkinButton5)
        Me.Controls.Add(Me.SkinButton4)
        Me.Controls.Add(Me.SkinButton3)
        Me.Controls.Add(Me.SkinButton2)
        Me.Controls.Add(Me.SkinButton1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.ForeColor = System.Drawing.Color.White
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vetextediter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "文字设置"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox 'this是图形内文
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox '选择颜色
    Friend WithEvents Label1 As System.Windows.Forms.Label  '文字颜色

    Friend WithEvents Button1 As System.Windows.Forms.Button '设置所有
    Friend WithEvents Button3 As System.Windows.Forms.Button '设置选中
    Friend WithEvents Label2 As System.Windows.Forms.Label '文字点
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label  '对齐样式
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox '对齐样式
    Friend WithEvents Label4 As System.Windows.Forms.Label  '高度
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox    '文字高度
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox  '旋转角度
    Friend WithEvents Label5 As System.Windows.Forms.Label  '旋转
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox '高宽
    Friend WithEvents Label6 As System.Windows.Forms.Label   '高宽
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox '样式代码
    Friend WithEvents Label7 As System.Windows.Forms.Label '文字样式
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox '选择样式
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button '内文单行->多行
    Friend WithEvents Button6 As System.Windows.Forms.Button '内文多行->单行
    Friend WithEvents Button7 As System.Windows.Forms.Button '内文分解阵列
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox '闭合
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.TextBox '文字框
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As Button '查询选中行文字
    Friend WithEvents SkinButton1 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton2 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton3 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton4 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton5 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton6 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton7 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton8 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton9 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton10 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton11 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton12 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton13 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton14 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton15 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton16 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton17 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton18 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton19 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton20 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton21 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton22 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton23 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton24 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton25 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton26 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton27 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton28 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton29 As CCWin.SkinControl.SkinButton
End Class
