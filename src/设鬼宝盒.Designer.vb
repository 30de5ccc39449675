<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 设鬼宝盒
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
        Me.B自定义网址 = New System.Windows.Forms.Button()
        Me.Bnet1 = New System.Windows.Forms.Button()
        Me.Bnet2 = New System.Windows.Forms.Button()
        Me.Bnet3 = New System.Windows.Forms.Button()
        Me.Bnet4 = New System.Windows.Forms.Button()
        Me.Bnet5 = New System.Windows.Forms.Button()
        Me.Bnet6 = New System.Windows.Forms.Button()
        Me.Bnet7 = New System.Windows.Forms.Button()
        Me.Bnet8 = New System.Windows.Forms.Button()
        Me.Bnet9 = New System.Windows.Forms.Button()
        Me.Bnet10 = New System.Windows.Forms.Button()
        Me.Bnet11 = New System.Windows.Forms.Button()
        Me.Bnet12 = New System.Windows.Forms.Button()
        Me.Bnet13 = New System.Windows.Forms.Button()
        Me.Bnet14 = New System.Windows.Forms.Button()
        Me.Bnet15 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'B自定义网址
        '
        Me.B自定义网址.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.B自定义网址.Location = New System.Drawing.Point(20, 12)
        Me.B自定义网址.Name = "B自定义网址"
        Me.B自定义网址.Size = New System.Drawing.Size(146, 35)
        Me.B自定义网址.TabIndex = 0
        Me.B自定义网址.Text = "自定义网址"
        Me.B自定义网址.UseVisualStyleBackColor = True
        '
        'Bnet1
        '
        Me.Bnet1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet1.Location = New System.Drawing.Point(20, 60)
        Me.Bnet1.Name = "Bnet1"
        Me.Bnet1.Size = New System.Drawing.Size(146, 40)
        Me.Bnet1.TabIndex = 1
        Me.Bnet1.UseVisualStyleBackColor = True
        '
        'Bnet2
        '
        Me.Bnet2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet2.Location = New System.Drawing.Point(176, 60)
        Me.Bnet2.Name = "Bnet2"
        Me.Bnet2.Size = New System.Drawing.Size(146, 40)
        Me.Bnet2.TabIndex = 2
        Me.Bnet2.UseVisualStyleBackColor = True
        '
        'Bnet3
        '
        Me.Bnet3.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet3.Location = New System.Drawing.Point(332, 60)
        Me.Bnet3.Name = "Bnet3"
        Me.Bnet3.Size = New System.Drawing.Size(146, 40)
        Me.Bnet3.TabIndex = 3
        Me.Bnet3.UseVisualStyleBackColor = True
        '
        'Bnet4
        '
        Me.Bnet4.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet4.Location = New System.Drawing.Point(488, 60)
        Me.Bnet4.Name = "Bnet4"
        Me.Bnet4.Size = New System.Drawing.Size(146, 40)
        Me.Bnet4.TabIndex = 4
        Me.Bnet4.UseVisualStyleBackColor = True
        '
        'Bnet5
        '
        Me.Bnet5.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet5.Location = New System.Drawing.Point(644, 60)
        Me.Bnet5.Name = "Bnet5"
        Me.Bnet5.Size = New System.Drawing.Size(146, 40)
        Me.Bnet5.TabIndex = 5
        Me.Bnet5.UseVisualStyleBackColor = True
        '
        'Bnet6
        '
        Me.Bnet6.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet6.Location = New System.Drawing.Point(20, 110)
        Me.Bnet6.Name = "Bnet6"
        Me.Bnet6.Size = New System.Drawing.Size(146, 40)
        Me.Bnet6.TabIndex = 6
        Me.Bnet6.UseVisualStyleBackColor = True
        '
        'Bnet7
        '
        Me.Bnet7.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet7.Location = New System.Drawing.Point(176, 110)
        Me.Bnet7.Name = "Bnet7"
        Me.Bnet7.Size = New System.Drawing.Size(146, 40)
        Me.Bnet7.TabIndex = 7
        Me.Bnet7.UseVisualStyleBackColor = True
        '
        'Bnet8
        '
        Me.Bnet8.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet8.Location = New System.Drawing.Point(332, 110)
        Me.Bnet8.Name = "Bnet8"
        Me.Bnet8.Size = New System.Drawing.Size(146, 40)
        Me.Bnet8.TabIndex = 8
        Me.Bnet8.UseVisualStyleBackColor = True
        '
        'Bnet9
        '
        Me.Bnet9.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet9.Location = New System.Drawing.Point(488, 110)
        Me.Bnet9.Name = "Bnet9"
        Me.Bnet9.Size = New System.Drawing.Size(146, 40)
        Me.Bnet9.TabIndex = 9
        Me.Bnet9.UseVisualStyleBackColor = True
        '
        'Bnet10
        '
        Me.Bnet10.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet10.Location = New System.Drawing.Point(644, 110)
        Me.Bnet10.Name = "Bnet10"
        Me.Bnet10.Size = New System.Drawing.Size(146, 40)
        Me.Bnet10.TabIndex = 10
        Me.Bnet10.UseVisualStyleBackColor = True
        '
        'Bnet11
        '
        Me.Bnet11.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet11.Location = New System.Drawing.Point(20, 160)
        Me.Bnet11.Name = "Bnet11"
        Me.Bnet11.Size = New System.Drawing.Size(146, 40)
        Me.Bnet11.TabIndex = 11
        Me.Bnet11.UseVisualStyleBackColor = True
        '
        'Bnet12
        '
        Me.Bnet12.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet12.Location = New System.Drawing.Point(176, 160)
        Me.Bnet12.Name = "Bnet12"
        Me.Bnet12.Size = New System.Drawing.Size(146, 40)
        Me.Bnet12.TabIndex = 12
        Me.Bnet12.UseVisualStyleBackColor = True
        '
        'Bnet13
        '
        Me.Bnet13.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet13.Location = New System.Drawing.Point(332, 160)
        Me.Bnet13.Name = "Bnet13"
        Me.Bnet13.Size = New System.Drawing.Size(146, 40)
        Me.Bnet13.TabIndex = 13
        Me.Bnet13.UseVisualStyleBackColor = True
        '
        'Bnet14
        '
        Me.Bnet14.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet14.Location = New System.Drawing.Point(488, 160)
        Me.Bnet14.Name = "Bnet14"
        Me.Bnet14.Size = New System.Drawing.Size(146, 40)
        Me.Bnet14.TabIndex = 14
        Me.Bnet14.UseVisualStyleBackColor = True
        '
        'Bnet15
        '
        Me.Bnet15.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Bnet15.Location = New System.Drawing.Point(644, 160)
        Me.Bnet15.Name = "Bnet15"
        Me.Bnet15.Size = New System.Drawing.Size(146, 40)
        Me.Bnet15.TabIndex = 15
        Me.Bnet15.UseVisualStyleBackColor = True
        '
        '设鬼宝盒
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 220)
        Me.Controls.Add(Me.B自定义网址)
        Me.Controls.Add(Me.Bnet1)
        Me.Controls.Add(Me.Bnet2)
        Me.Controls.Add(Me.Bnet3)
        Me.Controls.Add(Me.Bnet4)
        Me.Controls.Add(Me.Bnet5)
        Me.Controls.Add(Me.Bnet6)
        Me.Controls.Add(Me.Bnet7)
        Me.Controls.Add(Me.Bnet8)
        Me.Controls.Add(Me.Bnet9)
        Me.Controls.Add(Me.Bnet10)
        Me.Controls.Add(Me.Bnet11)
        Me.Controls.Add(Me.Bnet12)
        Me.Controls.Add(Me.Bnet13)
        Me.Controls.Add(Me.Bnet14)
        Me.Controls.Add(Me.Bnet15)
        Me.MaximizeBox = False
        Me.Name = "设鬼宝盒"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设鬼宝盒"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents B自定义网址 As System.Windows.Forms.Button
    Friend WithEvents Bnet1 As System.Windows.Forms.Button
    Friend WithEvents Bnet2 As System.Windows.Forms.Button
    Friend WithEvents Bnet3 As System.Windows.Forms.Button
    Friend WithEvents Bnet4 As System.Windows.Forms.Button
    Friend WithEvents Bnet5 As System.Windows.Forms.Button
    Friend WithEvents Bnet6 As System.Windows.Forms.Button
    Friend WithEvents Bnet7 As System.Windows.Forms.Button
    Friend WithEvents Bnet8 As System.Windows.Forms.Button
    Friend WithEvents Bnet9 As System.Windows.Forms.Button
    Friend WithEvents Bnet10 As System.Windows.Forms.Button
    Friend WithEvents Bnet11 As System.Windows.Forms.Button
    Friend WithEvents Bnet12 As System.Windows.Forms.Button
    Friend WithEvents Bnet13 As System.Windows.Forms.Button
    Friend WithEvents Bnet14 As System.Windows.Forms.Button
    Friend WithEvents Bnet15 As System.Windows.Forms.Button
End Class
