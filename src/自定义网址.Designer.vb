<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 自定义网址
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.webname9 = New System.Windows.Forms.TextBox()
        Me.webadd9 = New System.Windows.Forms.TextBox()
        Me.webname10 = New System.Windows.Forms.TextBox()
        Me.webadd10 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.webadd8 = New System.Windows.Forms.TextBox()
        Me.webadd7 = New System.Windows.Forms.TextBox()
        Me.webadd6 = New System.Windows.Forms.TextBox()
        Me.webadd5 = New System.Windows.Forms.TextBox()
        Me.webadd4 = New System.Windows.Forms.TextBox()
        Me.webadd3 = New System.Windows.Forms.TextBox()
        Me.webadd2 = New System.Windows.Forms.TextBox()
        Me.webadd1 = New System.Windows.Forms.TextBox()
        Me.webname8 = New System.Windows.Forms.TextBox()
        Me.webname7 = New System.Windows.Forms.TextBox()
        Me.webname6 = New System.Windows.Forms.TextBox()
        Me.webname5 = New System.Windows.Forms.TextBox()
        Me.webname4 = New System.Windows.Forms.TextBox()
        Me.webname3 = New System.Windows.Forms.TextBox()
        Me.webname2 = New System.Windows.Forms.TextBox()
        Me.webname1 = New System.Windows.Forms.TextBox()
        Me.B取消 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.webadd11 = New System.Windows.Forms.TextBox()
        Me.webname11 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.webadd12 = New System.Windows.Forms.TextBox()
        Me.webname12 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.webadd13 = New System.Windows.Forms.TextBox()
        Me.webname13 = New System.Windows.Forms.TextBox()
        Me.webadd14 = New System.Windows.Forms.TextBox()
        Me.webname14 = New System.Windows.Forms.TextBox()
        Me.webadd15 = New System.Windows.Forms.TextBox()
        Me.webname15 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.paste1 = New System.Windows.Forms.Button()
        Me.paste2 = New System.Windows.Forms.Button()
        Me.paste3 = New System.Windows.Forms.Button()
        Me.paste4 = New System.Windows.Forms.Button()
        Me.paste5 = New System.Windows.Forms.Button()
        Me.paste7 = New System.Windows.Forms.Button()
        Me.paste6 = New System.Windows.Forms.Button()
        Me.paste8 = New System.Windows.Forms.Button()
        Me.paste12 = New System.Windows.Forms.Button()
        Me.paste10 = New System.Windows.Forms.Button()
        Me.paste14 = New System.Windows.Forms.Button()
        Me.paste9 = New System.Windows.Forms.Button()
        Me.paste13 = New System.Windows.Forms.Button()
        Me.paste11 = New System.Windows.Forms.Button()
        Me.paste15 = New System.Windows.Forms.Button()
        Me.B清空 = New System.Windows.Forms.Button()
        Me.B保存 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(30, 378)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 20)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "网址10"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(30, 345)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 20)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "网址09"
        '
        'webname9
        '
        Me.webname9.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname9.ForeColor = System.Drawing.Color.Gray
        Me.webname9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname9.Location = New System.Drawing.Point(86, 343)
        Me.webname9.MaxLength = 30
        Me.webname9.Name = "webname9"
        Me.webname9.Size = New System.Drawing.Size(260, 24)
        Me.webname9.TabIndex = 59
        Me.webname9.WordWrap = False
        '
        'webadd9
        '
        Me.webadd9.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd9.ForeColor = System.Drawing.Color.Gray
        Me.webadd9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd9.Location = New System.Drawing.Point(357, 343)
        Me.webadd9.Name = "webadd9"
        Me.webadd9.Size = New System.Drawing.Size(377, 24)
        Me.webadd9.TabIndex = 57
        Me.webadd9.WordWrap = False
        '
        'webname10
        '
        Me.webname10.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname10.ForeColor = System.Drawing.Color.Gray
        Me.webname10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname10.Location = New System.Drawing.Point(86, 376)
        Me.webname10.MaxLength = 30
        Me.webname10.Name = "webname10"
        Me.webname10.Size = New System.Drawing.Size(260, 24)
        Me.webname10.TabIndex = 58
        '
        'webadd10
        '
        Me.webadd10.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd10.ForeColor = System.Drawing.Color.Gray
        Me.webadd10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd10.Location = New System.Drawing.Point(357, 376)
        Me.webadd10.Name = "webadd10"
        Me.webadd10.Size = New System.Drawing.Size(377, 24)
        Me.webadd10.TabIndex = 56
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(30, 313)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 20)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "网址08"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(30, 281)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 20)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "网址07"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(30, 249)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 20)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "网址06"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(30, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 20)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "网址05"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(30, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 20)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "网址04"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(30, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 20)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "网址03"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(30, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 20)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "网址02"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(30, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 20)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "网址01"
        '
        'webadd8
        '
        Me.webadd8.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd8.ForeColor = System.Drawing.Color.Gray
        Me.webadd8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd8.Location = New System.Drawing.Point(357, 310)
        Me.webadd8.Name = "webadd8"
        Me.webadd8.Size = New System.Drawing.Size(377, 24)
        Me.webadd8.TabIndex = 51
        Me.webadd8.WordWrap = False
        '
        'webadd7
        '
        Me.webadd7.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd7.ForeColor = System.Drawing.Color.Gray
        Me.webadd7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd7.Location = New System.Drawing.Point(357, 278)
        Me.webadd7.Name = "webadd7"
        Me.webadd7.Size = New System.Drawing.Size(377, 24)
        Me.webadd7.TabIndex = 48
        Me.webadd7.WordWrap = False
        '
        'webadd6
        '
        Me.webadd6.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd6.ForeColor = System.Drawing.Color.Gray
        Me.webadd6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd6.Location = New System.Drawing.Point(357, 246)
        Me.webadd6.Name = "webadd6"
        Me.webadd6.Size = New System.Drawing.Size(377, 24)
        Me.webadd6.TabIndex = 46
        Me.webadd6.WordWrap = False
        '
        'webadd5
        '
        Me.webadd5.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd5.ForeColor = System.Drawing.Color.Gray
        Me.webadd5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd5.Location = New System.Drawing.Point(357, 214)
        Me.webadd5.Name = "webadd5"
        Me.webadd5.Size = New System.Drawing.Size(377, 24)
        Me.webadd5.TabIndex = 44
        Me.webadd5.WordWrap = False
        '
        'webadd4
        '
        Me.webadd4.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd4.ForeColor = System.Drawing.Color.Gray
        Me.webadd4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd4.Location = New System.Drawing.Point(357, 182)
        Me.webadd4.Name = "webadd4"
        Me.webadd4.Size = New System.Drawing.Size(377, 24)
        Me.webadd4.TabIndex = 42
        Me.webadd4.WordWrap = False
        '
        'webadd3
        '
        Me.webadd3.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd3.ForeColor = System.Drawing.Color.Gray
        Me.webadd3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd3.Location = New System.Drawing.Point(357, 150)
        Me.webadd3.Name = "webadd3"
        Me.webadd3.Size = New System.Drawing.Size(377, 24)
        Me.webadd3.TabIndex = 40
        Me.webadd3.WordWrap = False
        '
        'webadd2
        '
        Me.webadd2.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd2.ForeColor = System.Drawing.Color.Gray
        Me.webadd2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd2.Location = New System.Drawing.Point(357, 118)
        Me.webadd2.Name = "webadd2"
        Me.webadd2.Size = New System.Drawing.Size(377, 24)
        Me.webadd2.TabIndex = 32
        Me.webadd2.WordWrap = False
        '
        'webadd1
        '
        Me.webadd1.AllowDrop = True
        Me.webadd1.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd1.ForeColor = System.Drawing.Color.Gray
        Me.webadd1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd1.Location = New System.Drawing.Point(357, 86)
        Me.webadd1.Name = "webadd1"
        Me.webadd1.Size = New System.Drawing.Size(377, 24)
        Me.webadd1.TabIndex = 25
        Me.webadd1.WordWrap = False
        '
        'webname8
        '
        Me.webname8.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname8.ForeColor = System.Drawing.Color.Gray
        Me.webname8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname8.Location = New System.Drawing.Point(86, 310)
        Me.webname8.MaxLength = 30
        Me.webname8.Name = "webname8"
        Me.webname8.Size = New System.Drawing.Size(260, 24)
        Me.webname8.TabIndex = 50
        '
        'webname7
        '
        Me.webname7.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname7.ForeColor = System.Drawing.Color.Gray
        Me.webname7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname7.Location = New System.Drawing.Point(86, 278)
        Me.webname7.MaxLength = 30
        Me.webname7.Name = "webname7"
        Me.webname7.Size = New System.Drawing.Size(260, 24)
        Me.webname7.TabIndex = 47
        '
        'webname6
        '
        Me.webname6.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname6.ForeColor = System.Drawing.Color.Gray
        Me.webname6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname6.Location = New System.Drawing.Point(86, 246)
        Me.webname6.MaxLength = 30
        Me.webname6.Name = "webname6"
        Me.webname6.Size = New System.Drawing.Size(260, 24)
        Me.webname6.TabIndex = 45
        '
        'webname5
        '
        Me.webname5.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname5.ForeColor = System.Drawing.Color.Gray
        Me.webname5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname5.Location = New System.Drawing.Point(86, 214)
        Me.webname5.MaxLength = 30
        Me.webname5.Name = "webname5"
        Me.webname5.Size = New System.Drawing.Size(260, 24)
        Me.webname5.TabIndex = 43
        '
        'webname4
        '
        Me.webname4.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname4.ForeColor = System.Drawing.Color.Gray
        Me.webname4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname4.Location = New System.Drawing.Point(86, 182)
        Me.webname4.MaxLength = 30
        Me.webname4.Name = "webname4"
        Me.webname4.Size = New System.Drawing.Size(260, 24)
        Me.webname4.TabIndex = 41
        '
        'webname3
        '
        Me.webname3.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname3.ForeColor = System.Drawing.Color.Gray
        Me.webname3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname3.Location = New System.Drawing.Point(86, 150)
        Me.webname3.MaxLength = 30
        Me.webname3.Name = "webname3"
        Me.webname3.Size = New System.Drawing.Size(260, 24)
        Me.webname3.TabIndex = 39
        '
        'webname2
        '
        Me.webname2.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname2.ForeColor = System.Drawing.Color.Gray
        Me.webname2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname2.Location = New System.Drawing.Point(86, 118)
        Me.webname2.MaxLength = 30
        Me.webname2.Name = "webname2"
        Me.webname2.Size = New System.Drawing.Size(260, 24)
        Me.webname2.TabIndex = 26
        '
        'webname1
        '
        Me.webname1.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname1.ForeColor = System.Drawing.Color.Gray
        Me.webname1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname1.Location = New System.Drawing.Point(86, 86)
        Me.webname1.MaxLength = 30
        Me.webname1.Name = "webname1"
        Me.webname1.Size = New System.Drawing.Size(260, 24)
        Me.webname1.TabIndex = 24
        '
        'B取消
        '
        Me.B取消.BackColor = System.Drawing.SystemColors.Control
        Me.B取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.B取消.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.B取消.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.B取消.Location = New System.Drawing.Point(424, 581)
        Me.B取消.Name = "B取消"
        Me.B取消.Size = New System.Drawing.Size(103, 35)
        Me.B取消.TabIndex = 49
        Me.B取消.Text = "取消(Esc)"
        Me.B取消.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(355, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 20)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "请输入正确网址"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(85, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 20)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "网址名称"
        '
        'webadd11
        '
        Me.webadd11.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd11.ForeColor = System.Drawing.Color.Gray
        Me.webadd11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd11.Location = New System.Drawing.Point(357, 409)
        Me.webadd11.Name = "webadd11"
        Me.webadd11.Size = New System.Drawing.Size(377, 24)
        Me.webadd11.TabIndex = 56
        '
        'webname11
        '
        Me.webname11.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname11.ForeColor = System.Drawing.Color.Gray
        Me.webname11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname11.Location = New System.Drawing.Point(86, 409)
        Me.webname11.MaxLength = 30
        Me.webname11.Name = "webname11"
        Me.webname11.Size = New System.Drawing.Size(260, 24)
        Me.webname11.TabIndex = 58
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(30, 411)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 20)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "网址11"
        '
        'webadd12
        '
        Me.webadd12.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd12.ForeColor = System.Drawing.Color.Gray
        Me.webadd12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd12.Location = New System.Drawing.Point(357, 442)
        Me.webadd12.Name = "webadd12"
        Me.webadd12.Size = New System.Drawing.Size(377, 24)
        Me.webadd12.TabIndex = 56
        '
        'webname12
        '
        Me.webname12.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname12.ForeColor = System.Drawing.Color.Gray
        Me.webname12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname12.Location = New System.Drawing.Point(86, 442)
        Me.webname12.MaxLength = 30
        Me.webname12.Name = "webname12"
        Me.webname12.Size = New System.Drawing.Size(260, 24)
        Me.webname12.TabIndex = 58
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(30, 444)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 20)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "网址12"
        '
        'webadd13
        '
        Me.webadd13.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd13.ForeColor = System.Drawing.Color.Gray
        Me.webadd13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd13.Location = New System.Drawing.Point(357, 475)
        Me.webadd13.Name = "webadd13"
        Me.webadd13.Size = New System.Drawing.Size(377, 24)
        Me.webadd13.TabIndex = 56
        '
        'webname13
        '
        Me.webname13.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname13.ForeColor = System.Drawing.Color.Gray
        Me.webname13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname13.Location = New System.Drawing.Point(86, 475)
        Me.webname13.MaxLength = 30
        Me.webname13.Name = "webname13"
        Me.webname13.Size = New System.Drawing.Size(260, 24)
        Me.webname13.TabIndex = 58
        '
        'webadd14
        '
        Me.webadd14.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd14.ForeColor = System.Drawing.Color.Gray
        Me.webadd14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd14.Location = New System.Drawing.Point(357, 508)
        Me.webadd14.Name = "webadd14"
        Me.webadd14.Size = New System.Drawing.Size(377, 24)
        Me.webadd14.TabIndex = 56
        '
        'webname14
        '
        Me.webname14.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname14.ForeColor = System.Drawing.Color.Gray
        Me.webname14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname14.Location = New System.Drawing.Point(86, 508)
        Me.webname14.MaxLength = 30
        Me.webname14.Name = "webname14"
        Me.webname14.Size = New System.Drawing.Size(260, 24)
        Me.webname14.TabIndex = 58
        '
        'webadd15
        '
        Me.webadd15.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webadd15.ForeColor = System.Drawing.Color.Gray
        Me.webadd15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd15.Location = New System.Drawing.Point(357, 541)
        Me.webadd15.Name = "webadd15"
        Me.webadd15.Size = New System.Drawing.Size(377, 24)
        Me.webadd15.TabIndex = 56
        '
        'webname15
        '
        Me.webname15.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.webname15.ForeColor = System.Drawing.Color.Gray
        Me.webname15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname15.Location = New System.Drawing.Point(86, 541)
        Me.webname15.MaxLength = 30
        Me.webname15.Name = "webname15"
        Me.webname15.Size = New System.Drawing.Size(260, 24)
        Me.webname15.TabIndex = 58
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(30, 477)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 20)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "网址13"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(30, 510)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 20)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "网址14"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(30, 543)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 20)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "网址15"
        '
        'paste1
        '
        Me.paste1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste1.Location = New System.Drawing.Point(732, 85)
        Me.paste1.Name = "paste1"
        Me.paste1.Size = New System.Drawing.Size(47, 26)
        Me.paste1.TabIndex = 60
        Me.paste1.Text = "粘贴"
        Me.paste1.UseVisualStyleBackColor = True
        '
        'paste2
        '
        Me.paste2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste2.Location = New System.Drawing.Point(732, 117)
        Me.paste2.Name = "paste2"
        Me.paste2.Size = New System.Drawing.Size(47, 26)
        Me.paste2.TabIndex = 60
        Me.paste2.Text = "粘贴"
        Me.paste2.UseVisualStyleBackColor = True
        '
        'paste3
        '
        Me.paste3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste3.Location = New System.Drawing.Point(732, 149)
        Me.paste3.Name = "paste3"
        Me.paste3.Size = New System.Drawing.Size(47, 26)
        Me.paste3.TabIndex = 60
        Me.paste3.Text = "粘贴"
        Me.paste3.UseVisualStyleBackColor = True
        '
        'paste4
        '
        Me.paste4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste4.Location = New System.Drawing.Point(732, 181)
        Me.paste4.Name = "paste4"
        Me.paste4.Size = New System.Drawing.Size(47, 26)
        Me.paste4.TabIndex = 60
        Me.paste4.Text = "粘贴"
        Me.paste4.UseVisualStyleBackColor = True
        '
        'paste5
        '
        Me.paste5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste5.Location = New System.Drawing.Point(732, 213)
        Me.paste5.Name = "paste5"
        Me.paste5.Size = New System.Drawing.Size(47, 26)
        Me.paste5.TabIndex = 60
        Me.paste5.Text = "粘贴"
        Me.paste5.UseVisualStyleBackColor = True
        '
        'paste7
        '
        Me.paste7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste7.Location = New System.Drawing.Point(732, 277)
        Me.paste7.Name = "paste7"
        Me.paste7.Size = New System.Drawing.Size(47, 26)
        Me.paste7.TabIndex = 60
        Me.paste7.Text = "粘贴"
        Me.paste7.UseVisualStyleBackColor = True
        '
        'paste6
        '
        Me.paste6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste6.Location = New System.Drawing.Point(732, 245)
        Me.paste6.Name = "paste6"
        Me.paste6.Size = New System.Drawing.Size(47, 26)
        Me.paste6.TabIndex = 60
        Me.paste6.Text = "粘贴"
        Me.paste6.UseVisualStyleBackColor = True
        '
        'paste8
        '
        Me.paste8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste8.Location = New System.Drawing.Point(732, 309)
        Me.paste8.Name = "paste8"
        Me.paste8.Size = New System.Drawing.Size(47, 26)
        Me.paste8.TabIndex = 60
        Me.paste8.Text = "粘贴"
        Me.paste8.UseVisualStyleBackColor = True
        '
        'paste12
        '
        Me.paste12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste12.Location = New System.Drawing.Point(732, 441)
        Me.paste12.Name = "paste12"
        Me.paste12.Size = New System.Drawing.Size(47, 26)
        Me.paste12.TabIndex = 60
        Me.paste12.Text = "粘贴"
        Me.paste12.UseVisualStyleBackColor = True
        '
        'paste10
        '
        Me.paste10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste10.Location = New System.Drawing.Point(732, 375)
        Me.paste10.Name = "paste10"
        Me.paste10.Size = New System.Drawing.Size(47, 26)
        Me.paste10.TabIndex = 60
        Me.paste10.Text = "粘贴"
        Me.paste10.UseVisualStyleBackColor = True
        '
        'paste14
        '
        Me.paste14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste14.Location = New System.Drawing.Point(732, 507)
        Me.paste14.Name = "paste14"
        Me.paste14.Size = New System.Drawing.Size(47, 26)
        Me.paste14.TabIndex = 60
        Me.paste14.Text = "粘贴"
        Me.paste14.UseVisualStyleBackColor = True
        '
        'paste9
        '
        Me.paste9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste9.Location = New System.Drawing.Point(732, 342)
        Me.paste9.Name = "paste9"
        Me.paste9.Size = New System.Drawing.Size(47, 26)
        Me.paste9.TabIndex = 60
        Me.paste9.Text = "粘贴"
        Me.paste9.UseVisualStyleBackColor = True
        '
        'paste13
        '
        Me.paste13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste13.Location = New System.Drawing.Point(732, 474)
        Me.paste13.Name = "paste13"
        Me.paste13.Size = New System.Drawing.Size(47, 26)
        Me.paste13.TabIndex = 60
        Me.paste13.Text = "粘贴"
        Me.paste13.UseVisualStyleBackColor = True
        '
        'paste11
        '
        Me.paste11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste11.Location = New System.Drawing.Point(732, 408)
        Me.paste11.Name = "paste11"
        Me.paste11.Size = New System.Drawing.Size(47, 26)
        Me.paste11.TabIndex = 60
        Me.paste11.Text = "粘贴"
        Me.paste11.UseVisualStyleBackColor = True
        '
        'paste15
        '
        Me.paste15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.paste15.Location = New System.Drawing.Point(732, 540)
        Me.paste15.Name = "paste15"
        Me.paste15.Size = New System.Drawing.Size(47, 26)
        Me.paste15.TabIndex = 60
        Me.paste15.Text = "粘贴"
        Me.paste15.UseVisualStyleBackColor = True
        '
        'B清空
        '
        Me.B清空.BackColor = System.Drawing.SystemColors.Control
        Me.B清空.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.B清空.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.B清空.Location = New System.Drawing.Point(538, 581)
        Me.B清空.Name = "B清空"
        Me.B清空.Size = New System.Drawing.Size(93, 35)
        Me.B清空.TabIndex = 63
        Me.B清空.Text = "清空"
        Me.B清空.UseVisualStyleBackColor = False
        '
        'B保存
        '
        Me.B保存.BackColor = System.Drawing.SystemColors.HotTrack
        Me.B保存.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.B保存.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B保存.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.B保存.ForeColor = System.Drawing.Color.White
        Me.B保存.Location = New System.Drawing.Point(642, 581)
        Me.B保存.Name = "B保存"
        Me.B保存.Size = New System.Drawing.Size(137, 35)
        Me.B保存.TabIndex = 62
        Me.B保存.Text = "保存设置(回车)"
        Me.B保存.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Location = New System.Drawing.Point(0, -2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(820, 48)
        Me.Panel2.TabIndex = 64
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label19.ForeColor = System.Drawing.SystemColors.Window
        Me.Label19.Location = New System.Drawing.Point(32, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(413, 14)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "可将网址复制并粘贴过来，网址名称栏将会自动获取该网址标题。"
        '
        '自定义网址
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CancelButton = Me.B取消
        Me.ClientSize = New System.Drawing.Size(817, 636)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.B清空)
        Me.Controls.Add(Me.B保存)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.webname9)
        Me.Controls.Add(Me.webadd9)
        Me.Controls.Add(Me.webname15)
        Me.Controls.Add(Me.webname12)
        Me.Controls.Add(Me.webadd15)
        Me.Controls.Add(Me.webadd12)
        Me.Controls.Add(Me.webname14)
        Me.Controls.Add(Me.webname11)
        Me.Controls.Add(Me.webadd14)
        Me.Controls.Add(Me.webadd11)
        Me.Controls.Add(Me.webname13)
        Me.Controls.Add(Me.webname10)
        Me.Controls.Add(Me.webadd13)
        Me.Controls.Add(Me.webadd10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.webadd8)
        Me.Controls.Add(Me.webadd7)
        Me.Controls.Add(Me.webadd6)
        Me.Controls.Add(Me.webadd5)
        Me.Controls.Add(Me.webadd4)
        Me.Controls.Add(Me.webadd3)
        Me.Controls.Add(Me.webadd2)
        Me.Controls.Add(Me.webadd1)
        Me.Controls.Add(Me.webname8)
        Me.Controls.Add(Me.webname7)
        Me.Controls.Add(Me.webname6)
        Me.Controls.Add(Me.webname5)
        Me.Controls.Add(Me.webname4)
        Me.Controls.Add(Me.webname3)
        Me.Controls.Add(Me.webname2)
        Me.Controls.Add(Me.webname1)
        Me.Controls.Add(Me.B取消)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.paste15)
        Me.Controls.Add(Me.paste8)
        Me.Controls.Add(Me.paste11)
        Me.Controls.Add(Me.paste4)
        Me.Controls.Add(Me.paste13)
        Me.Controls.Add(Me.paste6)
        Me.Controls.Add(Me.paste9)
        Me.Controls.Add(Me.paste14)
        Me.Controls.Add(Me.paste2)
        Me.Controls.Add(Me.paste10)
        Me.Controls.Add(Me.paste7)
        Me.Controls.Add(Me.paste12)
        Me.Controls.Add(Me.paste3)
        Me.Controls.Add(Me.paste5)
        Me.Controls.Add(Me.paste1)
        Me.DoubleBuffered = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(833, 675)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(833, 675)
        Me.Name = "自定义网址"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "自定义网址管理 (可添加在线工具或常用网址)"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents webname9 As System.Windows.Forms.TextBox
    Friend WithEvents webadd9 As System.Windows.Forms.TextBox
    Friend WithEvents webname10 As System.Windows.Forms.TextBox
    Friend WithEvents webadd10 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents webadd8 As System.Windows.Forms.TextBox
    Friend WithEvents webadd7 As System.Windows.Forms.TextBox
    Friend WithEvents webadd6 As System.Windows.Forms.TextBox
    Friend WithEvents webadd5 As System.Windows.Forms.TextBox
    Friend WithEvents webadd4 As System.Windows.Forms.TextBox
    Friend WithEvents webadd3 As System.Windows.Forms.TextBox
    Friend WithEvents webadd2 As System.Windows.Forms.TextBox
    Friend WithEvents webadd1 As System.Windows.Forms.TextBox
    Friend WithEvents webname8 As System.Windows.Forms.TextBox
    Friend WithEvents webname7 As System.Windows.Forms.TextBox
    Friend WithEvents webname6 As System.Windows.Forms.TextBox
    Friend WithEvents webname5 As System.Windows.Forms.TextBox
    Friend WithEvents webname4 As System.Windows.Forms.TextBox
    Friend WithEvents webname3 As System.Windows.Forms.TextBox
    Friend WithEvents webname2 As System.Windows.Forms.TextBox
    Friend WithEvents webname1 As System.Windows.Forms.TextBox
    Friend WithEvents B取消 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents webadd11 As System.Windows.Forms.TextBox
    Friend WithEvents webname11 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents webadd12 As System.Windows.Forms.TextBox
    Friend WithEvents webname12 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents webadd13 As System.Windows.Forms.TextBox
    Friend WithEvents webname13 As System.Windows.Forms.TextBox
    Friend WithEvents webadd14 As System.Windows.Forms.TextBox
    Friend WithEvents webname14 As System.Windows.Forms.TextBox
    Friend WithEvents webadd15 As System.Windows.Forms.TextBox
    Friend WithEvents webname15 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents paste1 As System.Windows.Forms.Button
    Friend WithEvents paste2 As System.Windows.Forms.Button
    Friend WithEvents paste3 As System.Windows.Forms.Button
    Friend WithEvents paste4 As System.Windows.Forms.Button
    Friend WithEvents paste5 As System.Windows.Forms.Button
    Friend WithEvents paste7 As System.Windows.Forms.Button
    Friend WithEvents paste6 As System.Windows.Forms.Button
    Friend WithEvents paste8 As System.Windows.Forms.Button
    Friend WithEvents paste12 As System.Windows.Forms.Button
    Friend WithEvents paste10 As System.Windows.Forms.Button
    Friend WithEvents paste14 As System.Windows.Forms.Button
    Friend WithEvents paste9 As System.Windows.Forms.Button
    Friend WithEvents paste13 As System.Windows.Forms.Button
    Friend WithEvents paste11 As System.Windows.Forms.Button
    Friend WithEvents paste15 As System.Windows.Forms.Button
    Friend WithEvents B清空 As System.Windows.Forms.Button
    Friend WithEvents B保存 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
