<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button104 = New DDV_keymap.MyButton()
        Me.Button2 = New DDV_keymap.MyButton()
        Me.Button1 = New DDV_keymap.MyButton()
        Me.Button3 = New DDV_keymap.MyButton()
        Me.Button102 = New DDV_keymap.MyButton()
        Me.Button4 = New DDV_keymap.MyButton()
        Me.Button103 = New DDV_keymap.MyButton()
        Me.Button5 = New DDV_keymap.MyButton()
        Me.Button101 = New DDV_keymap.MyButton()
        Me.Button10 = New DDV_keymap.MyButton()
        Me.Button100 = New DDV_keymap.MyButton()
        Me.Button9 = New DDV_keymap.MyButton()
        Me.Button97 = New DDV_keymap.MyButton()
        Me.Button8 = New DDV_keymap.MyButton()
        Me.Button98 = New DDV_keymap.MyButton()
        Me.Button7 = New DDV_keymap.MyButton()
        Me.Button99 = New DDV_keymap.MyButton()
        Me.Button6 = New DDV_keymap.MyButton()
        Me.Button94 = New DDV_keymap.MyButton()
        Me.Button15 = New DDV_keymap.MyButton()
        Me.Button95 = New DDV_keymap.MyButton()
        Me.Button14 = New DDV_keymap.MyButton()
        Me.Button96 = New DDV_keymap.MyButton()
        Me.Button13 = New DDV_keymap.MyButton()
        Me.Button91 = New DDV_keymap.MyButton()
        Me.Button12 = New DDV_keymap.MyButton()
        Me.Button92 = New DDV_keymap.MyButton()
        Me.Button11 = New DDV_keymap.MyButton()
        Me.Button93 = New DDV_keymap.MyButton()
        Me.Button20 = New DDV_keymap.MyButton()
        Me.Button90 = New DDV_keymap.MyButton()
        Me.Button19 = New DDV_keymap.MyButton()
        Me.Button87 = New DDV_keymap.MyButton()
        Me.Button18 = New DDV_keymap.MyButton()
        Me.Button88 = New DDV_keymap.MyButton()
        Me.Button17 = New DDV_keymap.MyButton()
        Me.Button89 = New DDV_keymap.MyButton()
        Me.Button16 = New DDV_keymap.MyButton()
        Me.Button84 = New DDV_keymap.MyButton()
        Me.Button22 = New DDV_keymap.MyButton()
        Me.Button85 = New DDV_keymap.MyButton()
        Me.Button21 = New DDV_keymap.MyButton()
        Me.Button86 = New DDV_keymap.MyButton()
        Me.Button26 = New DDV_keymap.MyButton()
        Me.Button81 = New DDV_keymap.MyButton()
        Me.Button25 = New DDV_keymap.MyButton()
        Me.Button82 = New DDV_keymap.MyButton()
        Me.Button24 = New DDV_keymap.MyButton()
        Me.Button83 = New DDV_keymap.MyButton()
        Me.Button23 = New DDV_keymap.MyButton()
        Me.Button77 = New DDV_keymap.MyButton()
        Me.Button30 = New DDV_keymap.MyButton()
        Me.Button78 = New DDV_keymap.MyButton()
        Me.Button29 = New DDV_keymap.MyButton()
        Me.Button79 = New DDV_keymap.MyButton()
        Me.Button28 = New DDV_keymap.MyButton()
        Me.Button80 = New DDV_keymap.MyButton()
        Me.Button27 = New DDV_keymap.MyButton()
        Me.Button73 = New DDV_keymap.MyButton()
        Me.Button34 = New DDV_keymap.MyButton()
        Me.Button74 = New DDV_keymap.MyButton()
        Me.Button33 = New DDV_keymap.MyButton()
        Me.Button75 = New DDV_keymap.MyButton()
        Me.Button32 = New DDV_keymap.MyButton()
        Me.Button76 = New DDV_keymap.MyButton()
        Me.Button31 = New DDV_keymap.MyButton()
        Me.Button70 = New DDV_keymap.MyButton()
        Me.Button46 = New DDV_keymap.MyButton()
        Me.Button61 = New DDV_keymap.MyButton()
        Me.Button45 = New DDV_keymap.MyButton()
        Me.Button62 = New DDV_keymap.MyButton()
        Me.Button44 = New DDV_keymap.MyButton()
        Me.Button63 = New DDV_keymap.MyButton()
        Me.Button43 = New DDV_keymap.MyButton()
        Me.Button64 = New DDV_keymap.MyButton()
        Me.Button42 = New DDV_keymap.MyButton()
        Me.Button65 = New DDV_keymap.MyButton()
        Me.Button41 = New DDV_keymap.MyButton()
        Me.Button66 = New DDV_keymap.MyButton()
        Me.Button40 = New DDV_keymap.MyButton()
        Me.Button67 = New DDV_keymap.MyButton()
        Me.Button39 = New DDV_keymap.MyButton()
        Me.Button68 = New DDV_keymap.MyButton()
        Me.Button38 = New DDV_keymap.MyButton()
        Me.Button69 = New DDV_keymap.MyButton()
        Me.Button37 = New DDV_keymap.MyButton()
        Me.Button71 = New DDV_keymap.MyButton()
        Me.Button36 = New DDV_keymap.MyButton()
        Me.Button72 = New DDV_keymap.MyButton()
        Me.Button35 = New DDV_keymap.MyButton()
        Me.Button49 = New DDV_keymap.MyButton()
        Me.Button47 = New DDV_keymap.MyButton()
        Me.Button50 = New DDV_keymap.MyButton()
        Me.Button48 = New DDV_keymap.MyButton()
        Me.Button51 = New DDV_keymap.MyButton()
        Me.Button60 = New DDV_keymap.MyButton()
        Me.Button52 = New DDV_keymap.MyButton()
        Me.Button59 = New DDV_keymap.MyButton()
        Me.Button53 = New DDV_keymap.MyButton()
        Me.Button58 = New DDV_keymap.MyButton()
        Me.Button54 = New DDV_keymap.MyButton()
        Me.Button57 = New DDV_keymap.MyButton()
        Me.Button55 = New DDV_keymap.MyButton()
        Me.Button56 = New DDV_keymap.MyButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(645, 455)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 28)
        Me.Label1.TabIndex = 108
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(1168, 452)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(75, 23)
        Me.Button105.TabIndex = 109
        Me.Button105.Text = "切换"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.Controls.Add(Me.Button104)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button102)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button103)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button101)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button100)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button97)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button98)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button99)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button94)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button95)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button96)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button91)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button92)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button93)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button90)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button87)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button88)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button89)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button84)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button85)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button86)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button81)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button82)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button83)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button77)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button78)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button79)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button80)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button73)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button74)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button75)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button76)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button70)
        Me.Panel1.Controls.Add(Me.Button46)
        Me.Panel1.Controls.Add(Me.Button61)
        Me.Panel1.Controls.Add(Me.Button45)
        Me.Panel1.Controls.Add(Me.Button62)
        Me.Panel1.Controls.Add(Me.Button44)
        Me.Panel1.Controls.Add(Me.Button63)
        Me.Panel1.Controls.Add(Me.Button43)
        Me.Panel1.Controls.Add(Me.Button64)
        Me.Panel1.Controls.Add(Me.Button42)
        Me.Panel1.Controls.Add(Me.Button65)
        Me.Panel1.Controls.Add(Me.Button41)
        Me.Panel1.Controls.Add(Me.Button66)
        Me.Panel1.Controls.Add(Me.Button40)
        Me.Panel1.Controls.Add(Me.Button67)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.Button68)
        Me.Panel1.Controls.Add(Me.Button38)
        Me.Panel1.Controls.Add(Me.Button69)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button71)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.Button72)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button49)
        Me.Panel1.Controls.Add(Me.Button47)
        Me.Panel1.Controls.Add(Me.Button50)
        Me.Panel1.Controls.Add(Me.Button48)
        Me.Panel1.Controls.Add(Me.Button51)
        Me.Panel1.Controls.Add(Me.Button60)
        Me.Panel1.Controls.Add(Me.Button52)
        Me.Panel1.Controls.Add(Me.Button59)
        Me.Panel1.Controls.Add(Me.Button53)
        Me.Panel1.Controls.Add(Me.Button58)
        Me.Panel1.Controls.Add(Me.Button54)
        Me.Panel1.Controls.Add(Me.Button57)
        Me.Panel1.Controls.Add(Me.Button55)
        Me.Panel1.Controls.Add(Me.Button56)
        Me.Panel1.Location = New System.Drawing.Point(16, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1402, 429)
        Me.Panel1.TabIndex = 110
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(88, 463)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(101, 12)
        Me.LinkLabel1.TabIndex = 111
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.keymap-tools.example"
        '
        'Button104
        '
        Me.Button104.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button104.Location = New System.Drawing.Point(16, 10)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(59, 59)
        Me.Button104.TabIndex = 106
        Me.Button104.Tag = "100"
        Me.Button104.Text = "ESC"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 87)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(59, 59)
        Me.Button2.TabIndex = 1
        Me.Button2.Tag = "200"
        Me.Button2.Text = "~"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(268, 87)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 59)
        Me.Button1.TabIndex = 2
        Me.Button1.Tag = "204"
        Me.Button1.Text = "4"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(209, 87)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(58, 59)
        Me.Button3.TabIndex = 3
        Me.Button3.Tag = "203"
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.Font = New System.Drawing.Font("微软雅黑", 15.0!)
        Me.Button102.Location = New System.Drawing.Point(1267, 350)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(59, 59)
        Me.Button102.TabIndex = 105
        Me.Button102.Tag = "816"
        Me.Button102.Text = "."
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(150, 87)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(58, 59)
        Me.Button4.TabIndex = 4
        Me.Button4.Tag = "202"
        Me.Button4.Text = "2"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button103.Location = New System.Drawing.Point(1149, 350)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(112, 59)
        Me.Button103.TabIndex = 104
        Me.Button103.Tag = "800"
        Me.Button103.Text = "0"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(91, 87)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(58, 59)
        Me.Button5.TabIndex = 5
        Me.Button5.Tag = "201"
        Me.Button5.Text = "1"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button101.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button101.Location = New System.Drawing.Point(1332, 285)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(59, 125)
        Me.Button101.TabIndex = 102
        Me.Button101.Tag = "815"
        Me.Button101.Text = "Enter"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button10.Location = New System.Drawing.Point(634, 87)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(58, 59)
        Me.Button10.TabIndex = 6
        Me.Button10.Tag = "210"
        Me.Button10.Text = "0"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Font = New System.Drawing.Font("微软雅黑", 15.0!)
        Me.Button100.Location = New System.Drawing.Point(1326, 150)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(59, 126)
        Me.Button100.TabIndex = 101
        Me.Button100.Tag = "814"
        Me.Button100.Text = "+"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("微软雅黑", 15.0!)
        Me.Button9.Location = New System.Drawing.Point(879, 87)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 59)
        Me.Button9.TabIndex = 7
        Me.Button9.Tag = "214"
        Me.Button9.Text = "<-"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button97.Location = New System.Drawing.Point(1267, 285)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(59, 59)
        Me.Button97.TabIndex = 100
        Me.Button97.Tag = "803"
        Me.Button97.Text = "3"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.Location = New System.Drawing.Point(820, 87)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(58, 59)
        Me.Button8.TabIndex = 8
        Me.Button8.Tag = "213"
        Me.Button8.Text = "\"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button98.Location = New System.Drawing.Point(1149, 285)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(59, 59)
        Me.Button98.TabIndex = 99
        Me.Button98.Tag = "801"
        Me.Button98.Text = "1"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Location = New System.Drawing.Point(761, 87)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(58, 59)
        Me.Button7.TabIndex = 9
        Me.Button7.Tag = "212"
        Me.Button7.Text = "="
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button99.Location = New System.Drawing.Point(1208, 285)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(59, 59)
        Me.Button99.TabIndex = 98
        Me.Button99.Tag = "802"
        Me.Button99.Text = "2"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("微软雅黑", 15.0!)
        Me.Button6.Location = New System.Drawing.Point(702, 87)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(58, 59)
        Me.Button6.TabIndex = 10
        Me.Button6.Tag = "211"
        Me.Button6.Text = "-"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button94.Location = New System.Drawing.Point(1267, 217)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(59, 59)
        Me.Button94.TabIndex = 97
        Me.Button94.Tag = "806"
        Me.Button94.Text = "6"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.Location = New System.Drawing.Point(327, 87)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(58, 59)
        Me.Button15.TabIndex = 11
        Me.Button15.Tag = "205"
        Me.Button15.Text = "5"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button95.Location = New System.Drawing.Point(1149, 217)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(59, 59)
        Me.Button95.TabIndex = 96
        Me.Button95.Tag = "804"
        Me.Button95.Text = "4"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.Location = New System.Drawing.Point(575, 87)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(58, 59)
        Me.Button14.TabIndex = 12
        Me.Button14.Tag = "209"
        Me.Button14.Text = "9"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button96.Location = New System.Drawing.Point(1208, 217)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(59, 59)
        Me.Button96.TabIndex = 95
        Me.Button96.Tag = "805"
        Me.Button96.Text = "5"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button13.Location = New System.Drawing.Point(516, 87)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(58, 59)
        Me.Button13.TabIndex = 13
        Me.Button13.Tag = "208"
        Me.Button13.Text = "8"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button91.Location = New System.Drawing.Point(1267, 150)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(59, 59)
        Me.Button91.TabIndex = 94
        Me.Button91.Tag = "809"
        Me.Button91.Text = "9"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button12.Location = New System.Drawing.Point(457, 87)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(58, 59)
        Me.Button12.TabIndex = 14
        Me.Button12.Tag = "207"
        Me.Button12.Text = "7"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button92.Location = New System.Drawing.Point(1149, 150)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(59, 59)
        Me.Button92.TabIndex = 93
        Me.Button92.Tag = "807"
        Me.Button92.Text = "7"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button11.Location = New System.Drawing.Point(398, 87)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(58, 59)
        Me.Button11.TabIndex = 15
        Me.Button11.Tag = "206"
        Me.Button11.Text = "6"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button93.Location = New System.Drawing.Point(1208, 150)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(59, 59)
        Me.Button93.TabIndex = 92
        Me.Button93.Tag = "808"
        Me.Button93.Text = "8"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Snow
        Me.Button20.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button20.Location = New System.Drawing.Point(958, 87)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(58, 59)
        Me.Button20.TabIndex = 16
        Me.Button20.Tag = "700"
        Me.Button20.Text = "Print"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button90.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button90.Location = New System.Drawing.Point(1017, 285)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(59, 59)
        Me.Button90.TabIndex = 91
        Me.Button90.Tag = "709"
        Me.Button90.Text = "上"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button19.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button19.Location = New System.Drawing.Point(1208, 87)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(58, 59)
        Me.Button19.TabIndex = 17
        Me.Button19.Tag = "811"
        Me.Button19.Text = "/"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button87.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button87.Location = New System.Drawing.Point(1017, 350)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(59, 59)
        Me.Button87.TabIndex = 90
        Me.Button87.Tag = "711"
        Me.Button87.Text = "下"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button18.Location = New System.Drawing.Point(1149, 87)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(58, 59)
        Me.Button18.TabIndex = 18
        Me.Button18.Tag = "810"
        Me.Button18.Text = "NUM"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button88.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button88.Location = New System.Drawing.Point(1076, 350)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(59, 59)
        Me.Button88.TabIndex = 89
        Me.Button88.Tag = "712"
        Me.Button88.Text = "右"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Snow
        Me.Button17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button17.Location = New System.Drawing.Point(1076, 87)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(58, 59)
        Me.Button17.TabIndex = 19
        Me.Button17.Tag = "702"
        Me.Button17.Text = "Pause"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button89.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button89.Location = New System.Drawing.Point(958, 350)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(59, 59)
        Me.Button89.TabIndex = 88
        Me.Button89.Tag = "710"
        Me.Button89.Text = "左"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button16.Location = New System.Drawing.Point(1017, 87)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(58, 59)
        Me.Button16.TabIndex = 20
        Me.Button16.Tag = "701"
        Me.Button16.Text = "Scroll"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Snow
        Me.Button84.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button84.Location = New System.Drawing.Point(1017, 219)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(59, 59)
        Me.Button84.TabIndex = 87
        Me.Button84.Tag = "707"
        Me.Button84.Text = "END"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button22.Location = New System.Drawing.Point(1326, 87)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(58, 59)
        Me.Button22.TabIndex = 21
        Me.Button22.Tag = "813"
        Me.Button22.Text = "-"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Snow
        Me.Button85.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button85.Location = New System.Drawing.Point(1076, 219)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(59, 59)
        Me.Button85.TabIndex = 86
        Me.Button85.Tag = "708"
        Me.Button85.Text = "Down"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button21.Location = New System.Drawing.Point(1267, 87)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(58, 59)
        Me.Button21.TabIndex = 22
        Me.Button21.Tag = "812"
        Me.Button21.Text = "*"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Snow
        Me.Button86.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button86.Location = New System.Drawing.Point(958, 219)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(59, 59)
        Me.Button86.TabIndex = 85
        Me.Button86.Tag = "706"
        Me.Button86.Text = "DEL"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button26.Location = New System.Drawing.Point(806, 10)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(59, 59)
        Me.Button26.TabIndex = 23
        Me.Button26.Tag = "110"
        Me.Button26.Text = "F10"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Snow
        Me.Button81.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button81.Location = New System.Drawing.Point(1017, 152)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(59, 59)
        Me.Button81.TabIndex = 84
        Me.Button81.Tag = "704"
        Me.Button81.Text = "Home"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button25.Location = New System.Drawing.Point(747, 10)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(59, 59)
        Me.Button25.TabIndex = 24
        Me.Button25.Tag = "109"
        Me.Button25.Text = "F9"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Snow
        Me.Button82.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button82.Location = New System.Drawing.Point(1076, 152)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(59, 59)
        Me.Button82.TabIndex = 83
        Me.Button82.Tag = "705"
        Me.Button82.Text = "UP"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button24.Location = New System.Drawing.Point(924, 10)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(59, 59)
        Me.Button24.TabIndex = 25
        Me.Button24.Tag = "112"
        Me.Button24.Text = "F12"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Snow
        Me.Button83.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button83.Location = New System.Drawing.Point(958, 152)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(59, 59)
        Me.Button83.TabIndex = 82
        Me.Button83.Tag = "703"
        Me.Button83.Text = "INS"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button23.Location = New System.Drawing.Point(865, 10)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(59, 59)
        Me.Button23.TabIndex = 26
        Me.Button23.Tag = "111"
        Me.Button23.Text = "F11"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button77.Location = New System.Drawing.Point(214, 352)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(90, 59)
        Me.Button77.TabIndex = 81
        Me.Button77.Tag = "602"
        Me.Button77.Text = "ALT"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button30.Location = New System.Drawing.Point(216, 10)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(59, 59)
        Me.Button30.TabIndex = 27
        Me.Button30.Tag = "102"
        Me.Button30.Text = "F2"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button78.Location = New System.Drawing.Point(311, 352)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(303, 59)
        Me.Button78.TabIndex = 80
        Me.Button78.Tag = "603"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button29.Location = New System.Drawing.Point(157, 10)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(59, 59)
        Me.Button29.TabIndex = 28
        Me.Button29.Tag = "101"
        Me.Button29.Text = "F1"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button79.Location = New System.Drawing.Point(16, 351)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(109, 59)
        Me.Button79.TabIndex = 79
        Me.Button79.Tag = "600"
        Me.Button79.Text = "CTRL"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button28.Location = New System.Drawing.Point(334, 10)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(59, 59)
        Me.Button28.TabIndex = 29
        Me.Button28.Tag = "104"
        Me.Button28.Text = "F4"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button80.Font = New System.Drawing.Font("微软雅黑", 15.0!)
        Me.Button80.Location = New System.Drawing.Point(137, 352)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(71, 59)
        Me.Button80.TabIndex = 78
        Me.Button80.Tag = "601"
        Me.Button80.Text = "WIN"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button27.Location = New System.Drawing.Point(275, 10)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(59, 59)
        Me.Button27.TabIndex = 30
        Me.Button27.Tag = "103"
        Me.Button27.Text = "F3"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button73.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button73.Location = New System.Drawing.Point(778, 351)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(59, 59)
        Me.Button73.TabIndex = 77
        Me.Button73.Tag = "606"
        Me.Button73.Text = "右"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button34.Location = New System.Drawing.Point(511, 10)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(59, 59)
        Me.Button34.TabIndex = 31
        Me.Button34.Tag = "106"
        Me.Button34.Text = "F6"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button74.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button74.Location = New System.Drawing.Point(842, 352)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(103, 59)
        Me.Button74.TabIndex = 76
        Me.Button74.Tag = "607"
        Me.Button74.Text = "CTRL"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button33.Location = New System.Drawing.Point(452, 10)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(59, 59)
        Me.Button33.TabIndex = 32
        Me.Button33.Tag = "105"
        Me.Button33.Text = "F5"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button75.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button75.Location = New System.Drawing.Point(624, 351)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(76, 59)
        Me.Button75.TabIndex = 75
        Me.Button75.Tag = "604"
        Me.Button75.Text = "ALT"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button32.Location = New System.Drawing.Point(629, 10)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(59, 59)
        Me.Button32.TabIndex = 33
        Me.Button32.Tag = "108"
        Me.Button32.Text = "F8"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button76.Font = New System.Drawing.Font("微软雅黑", 15.0!)
        Me.Button76.Location = New System.Drawing.Point(706, 351)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(69, 59)
        Me.Button76.TabIndex = 74
        Me.Button76.Tag = "605"
        Me.Button76.Text = "WIN"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button31.Location = New System.Drawing.Point(570, 10)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(59, 59)
        Me.Button31.TabIndex = 34
        Me.Button31.Tag = "107"
        Me.Button31.Text = "F7"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button70.Location = New System.Drawing.Point(807, 285)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(136, 59)
        Me.Button70.TabIndex = 73
        Me.Button70.Tag = "511"
        Me.Button70.Text = "SHIFT"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button46.Location = New System.Drawing.Point(686, 152)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(59, 59)
        Me.Button46.TabIndex = 35
        Me.Button46.Tag = "310"
        Me.Button46.Text = "P"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button61.Location = New System.Drawing.Point(494, 285)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(59, 59)
        Me.Button61.TabIndex = 72
        Me.Button61.Tag = "506"
        Me.Button61.Text = "N"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button45.Location = New System.Drawing.Point(625, 152)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(59, 59)
        Me.Button45.TabIndex = 36
        Me.Button45.Tag = "309"
        Me.Button45.Text = "O"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button62.Location = New System.Drawing.Point(555, 285)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(59, 59)
        Me.Button62.TabIndex = 71
        Me.Button62.Tag = "507"
        Me.Button62.Text = "M"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button44.Location = New System.Drawing.Point(805, 152)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(59, 59)
        Me.Button44.TabIndex = 37
        Me.Button44.Tag = "312"
        Me.Button44.Text = "]"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button63.Location = New System.Drawing.Point(372, 285)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(59, 59)
        Me.Button63.TabIndex = 70
        Me.Button63.Tag = "504"
        Me.Button63.Text = "V"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button43.Location = New System.Drawing.Point(746, 152)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(59, 59)
        Me.Button43.TabIndex = 38
        Me.Button43.Tag = "311"
        Me.Button43.Text = "["
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button64.Location = New System.Drawing.Point(433, 285)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(59, 59)
        Me.Button64.TabIndex = 69
        Me.Button64.Tag = "505"
        Me.Button64.Text = "B"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button42.Location = New System.Drawing.Point(198, 152)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(59, 59)
        Me.Button42.TabIndex = 39
        Me.Button42.Tag = "302"
        Me.Button42.Text = "W"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button65.Location = New System.Drawing.Point(250, 285)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(59, 59)
        Me.Button65.TabIndex = 68
        Me.Button65.Tag = "502"
        Me.Button65.Text = "X"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button41.Location = New System.Drawing.Point(137, 152)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(59, 59)
        Me.Button41.TabIndex = 40
        Me.Button41.Tag = "301"
        Me.Button41.Text = "Q"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button66.Location = New System.Drawing.Point(311, 285)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(59, 59)
        Me.Button66.TabIndex = 67
        Me.Button66.Tag = "503"
        Me.Button66.Text = "C"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button40.Location = New System.Drawing.Point(320, 152)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(59, 59)
        Me.Button40.TabIndex = 41
        Me.Button40.Tag = "304"
        Me.Button40.Text = "R"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button67.Location = New System.Drawing.Point(16, 285)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(157, 59)
        Me.Button67.TabIndex = 66
        Me.Button67.Tag = "500"
        Me.Button67.Text = "SHIFT"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button39.Location = New System.Drawing.Point(259, 152)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(59, 59)
        Me.Button39.TabIndex = 42
        Me.Button39.Tag = "303"
        Me.Button39.Text = "E"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button68.Location = New System.Drawing.Point(189, 285)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(59, 59)
        Me.Button68.TabIndex = 65
        Me.Button68.Tag = "501"
        Me.Button68.Text = "Z"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button38.Location = New System.Drawing.Point(442, 152)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(59, 59)
        Me.Button38.TabIndex = 43
        Me.Button38.Tag = "306"
        Me.Button38.Text = "Y"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button69.Location = New System.Drawing.Point(737, 285)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(59, 59)
        Me.Button69.TabIndex = 64
        Me.Button69.Tag = "510"
        Me.Button69.Text = "/"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button37.Location = New System.Drawing.Point(381, 152)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(59, 59)
        Me.Button37.TabIndex = 44
        Me.Button37.Tag = "305"
        Me.Button37.Text = "T"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button71.Location = New System.Drawing.Point(619, 285)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(59, 59)
        Me.Button71.TabIndex = 62
        Me.Button71.Tag = "508"
        Me.Button71.Text = ","
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button36.Location = New System.Drawing.Point(564, 152)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(59, 59)
        Me.Button36.TabIndex = 45
        Me.Button36.Tag = "308"
        Me.Button36.Text = "I"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button72.Location = New System.Drawing.Point(678, 285)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(59, 59)
        Me.Button72.TabIndex = 61
        Me.Button72.Tag = "509"
        Me.Button72.Text = "."
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button35.Location = New System.Drawing.Point(503, 152)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(59, 59)
        Me.Button35.TabIndex = 46
        Me.Button35.Tag = "307"
        Me.Button35.Text = "U"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button49.Location = New System.Drawing.Point(477, 219)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(59, 59)
        Me.Button49.TabIndex = 60
        Me.Button49.Tag = "406"
        Me.Button49.Text = "H"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button47.Location = New System.Drawing.Point(16, 153)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(92, 59)
        Me.Button47.TabIndex = 47
        Me.Button47.Tag = "300"
        Me.Button47.Text = "TAB"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button50.Location = New System.Drawing.Point(541, 219)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(59, 59)
        Me.Button50.TabIndex = 59
        Me.Button50.Tag = "407"
        Me.Button50.Text = "J"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("微软雅黑", 15.0!)
        Me.Button48.Location = New System.Drawing.Point(870, 152)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(67, 129)
        Me.Button48.TabIndex = 48
        Me.Button48.Tag = "313"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button51.Location = New System.Drawing.Point(349, 219)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(59, 59)
        Me.Button51.TabIndex = 58
        Me.Button51.Tag = "404"
        Me.Button51.Text = "F"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button60.Location = New System.Drawing.Point(669, 219)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(59, 59)
        Me.Button60.TabIndex = 49
        Me.Button60.Tag = "409"
        Me.Button60.Text = "L"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button52.Location = New System.Drawing.Point(413, 219)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(59, 59)
        Me.Button52.TabIndex = 57
        Me.Button52.Tag = "405"
        Me.Button52.Text = "G"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button59.Location = New System.Drawing.Point(605, 219)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(59, 59)
        Me.Button59.TabIndex = 50
        Me.Button59.Tag = "408"
        Me.Button59.Text = "K"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button53.Location = New System.Drawing.Point(221, 219)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(59, 59)
        Me.Button53.TabIndex = 56
        Me.Button53.Tag = "402"
        Me.Button53.Text = "S"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button58.Location = New System.Drawing.Point(793, 219)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(59, 59)
        Me.Button58.TabIndex = 51
        Me.Button58.Tag = "411"
        Me.Button58.Text = "'"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button54.Location = New System.Drawing.Point(285, 219)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(59, 59)
        Me.Button54.TabIndex = 55
        Me.Button54.Tag = "403"
        Me.Button54.Text = "D"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button57.Location = New System.Drawing.Point(734, 219)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(59, 59)
        Me.Button57.TabIndex = 52
        Me.Button57.Tag = "410"
        Me.Button57.Text = ";"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button55.Location = New System.Drawing.Point(16, 219)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(124, 59)
        Me.Button55.TabIndex = 54
        Me.Button55.Tag = "400"
        Me.Button55.Text = "Caps lock"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button56.Location = New System.Drawing.Point(157, 219)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(59, 59)
        Me.Button56.TabIndex = 53
        Me.Button56.Tag = "401"
        Me.Button56.Text = "A"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1430, 494)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "===      虚拟键盘码表     "
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As MyButton
    Friend WithEvents Button1 As MyButton
    Friend WithEvents Button3 As MyButton
    Friend WithEvents Button4 As MyButton
    Friend WithEvents Button5 As MyButton
    Friend WithEvents Button6 As MyButton
    Friend WithEvents Button7 As MyButton
    Friend WithEvents Button8 As MyButton
    Friend WithEvents Button9 As MyButton
    Friend WithEvents Button10 As MyButton
    Friend WithEvents Button11 As MyButton
    Friend WithEvents Button12 As MyButton
    Friend WithEvents Button13 As MyButton
    Friend WithEvents Button14 As MyButton
    Friend WithEvents Button15 As MyButton
    Friend WithEvents Button16 As MyButton
    Friend WithEvents Button17 As MyButton
    Friend WithEvents Button18 As MyButton
    Friend WithEvents Button19 As MyButton
    Friend WithEvents Button20 As MyButton
    Friend WithEvents Button21 As MyButton
    Friend WithEvents Button22 As MyButton
    Friend WithEvents Button23 As MyButton
    Friend WithEvents Button24 As MyButton
    Friend WithEvents Button25 As MyButton
    Friend WithEvents Button26 As MyButton
    Friend WithEvents Button27 As MyButton
    Friend WithEvents Button28 As MyButton
    Friend WithEvents Button29 As MyButton
    Friend WithEvents Button30 As MyButton
    Friend WithEvents Button31 As MyButton
    Friend WithEvents Button32 As MyButton
    Friend WithEvents Button33 As MyButton
    Friend WithEvents Button34 As MyButton
    Friend WithEvents Button35 As MyButton
    Friend WithEvents Button36 As MyButton
    Friend WithEvents Button37 As MyButton
    Friend WithEvents Button38 As MyButton
    Friend WithEvents Button39 As MyButton
    Friend WithEvents Button40 As MyButton
    Friend WithEvents Button41 As MyButton
    Friend WithEvents Button42 As MyButton
    Friend WithEvents Button43 As MyButton
    Friend WithEvents Button44 As MyButton
    Friend WithEvents Button45 As MyButton
    Friend WithEvents Button46 As MyButton
    Friend WithEvents Button47 As MyButton
    Friend WithEvents Button48 As MyButton
    Friend WithEvents Button49 As MyButton
    Friend WithEvents Button50 As MyButton
    Friend WithEvents Button51 As MyButton
    Friend WithEvents Button52 As MyButton
    Friend WithEvents Button53 As MyButton
    Friend WithEvents Button54 As MyButton
    Friend WithEvents Button55 As MyButton
    Friend WithEvents Button56 As MyButton
    Friend WithEvents Button57 As MyButton
    Friend WithEvents Button58 As MyButton
    Friend WithEvents Button59 As MyButton
    Friend WithEvents Button60 As MyButton
    Friend WithEvents Button61 As MyButton
    Friend WithEvents Button62 As MyButton
    Friend WithEvents Button63 As MyButton
    Friend WithEvents Button64 As MyButton
    Friend WithEvents Button65 As MyButton
    Friend WithEvents Button66 As MyButton
    Friend WithEvents Button67 As MyButton
    Friend WithEvents Button68 As MyButton
    Friend WithEvents Button69 As MyButton
    Friend WithEvents Button71 As MyButton
    Friend WithEvents Button72 As MyButton
    Friend WithEvents Button70 As MyButton
    Friend WithEvents Button73 As MyButton
    Friend WithEvents Button74 As MyButton
    Friend WithEvents Button75 As MyButton
    Friend WithEvents Button76 As MyButton
    Friend WithEvents Button77 As MyButton
    Friend WithEvents Button78 As MyButton
    Friend WithEvents Button79 As MyButton
    Friend WithEvents Button80 As MyButton
    Friend WithEvents Button81 As MyButton
    Friend WithEvents Button82 As MyButton
    Friend WithEvents Button83 As MyButton
    Friend WithEvents Button84 As MyButton
    Friend WithEvents Button85 As MyButton
    Friend WithEvents Button87 As MyButton
    Friend WithEvents Button88 As MyButton
    Friend WithEvents Button89 As MyButton
    Friend WithEvents Button90 As MyButton
    Friend WithEvents Button91 As MyButton
    Friend WithEvents Button92 As MyButton
    Friend WithEvents Button93 As MyButton
    Friend WithEvents Button94 As MyButton
    Friend WithEvents Button95 As MyButton
    Friend WithEvents Button96 As MyButton
    Friend WithEvents Button97 As MyButton
    Friend WithEvents Button98 As MyButton
    Friend WithEvents Button99 As MyButton
    Friend WithEvents Button100 As MyButton
    Friend WithEvents Button101 As MyButton
    Friend WithEvents Button102 As MyButton
    Friend WithEvents Button103 As MyButton
    Friend WithEvents Button104 As MyButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button86 As MyButton
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
