<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox_DO = New System.Windows.Forms.GroupBox()
        Me.Button_DO15 = New System.Windows.Forms.Button()
        Me.Button_DO9 = New System.Windows.Forms.Button()
        Me.Button_DO10 = New System.Windows.Forms.Button()
        Me.Button_DO11 = New System.Windows.Forms.Button()
        Me.Button_DO12 = New System.Windows.Forms.Button()
        Me.Button_DO13 = New System.Windows.Forms.Button()
        Me.Button_DO14 = New System.Windows.Forms.Button()
        Me.Button_DO8 = New System.Windows.Forms.Button()
        Me.Button_DO7 = New System.Windows.Forms.Button()
        Me.Button_DO1 = New System.Windows.Forms.Button()
        Me.Button_DO2 = New System.Windows.Forms.Button()
        Me.Button_DO3 = New System.Windows.Forms.Button()
        Me.Button_DO4 = New System.Windows.Forms.Button()
        Me.Button_DO5 = New System.Windows.Forms.Button()
        Me.Button_DO6 = New System.Windows.Forms.Button()
        Me.Button_DO0 = New System.Windows.Forms.Button()
        Me.Button_DI1 = New System.Windows.Forms.Button()
        Me.Button_DI2 = New System.Windows.Forms.Button()
        Me.Button_DI3 = New System.Windows.Forms.Button()
        Me.Button_DI0 = New System.Windows.Forms.Button()
        Me.Button_DI4 = New System.Windows.Forms.Button()
        Me.Button_DI7 = New System.Windows.Forms.Button()
        Me.GroupBox_DI = New System.Windows.Forms.GroupBox()
        Me.Button_DI15 = New System.Windows.Forms.Button()
        Me.Button_DI9 = New System.Windows.Forms.Button()
        Me.Button_DI10 = New System.Windows.Forms.Button()
        Me.Button_DI11 = New System.Windows.Forms.Button()
        Me.Button_DI12 = New System.Windows.Forms.Button()
        Me.Button_DI13 = New System.Windows.Forms.Button()
        Me.Button_DI14 = New System.Windows.Forms.Button()
        Me.Button_DI8 = New System.Windows.Forms.Button()
        Me.Button_DI5 = New System.Windows.Forms.Button()
        Me.Button_DI6 = New System.Windows.Forms.Button()
        Me.Button_ReadDI = New System.Windows.Forms.Button()
        Me.GroupBox_DO.SuspendLayout()
        Me.GroupBox_DI.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_DO
        '
        Me.GroupBox_DO.Controls.Add(Me.Button_DO15)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO9)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO10)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO11)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO12)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO13)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO14)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO8)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO7)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO1)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO2)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO3)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO4)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO5)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO6)
        Me.GroupBox_DO.Controls.Add(Me.Button_DO0)
        Me.GroupBox_DO.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox_DO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_DO.Name = "GroupBox_DO"
        Me.GroupBox_DO.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_DO.Size = New System.Drawing.Size(287, 431)
        Me.GroupBox_DO.TabIndex = 0
        Me.GroupBox_DO.TabStop = False
        Me.GroupBox_DO.Text = "DO"
        '
        'Button_DO15
        '
        Me.Button_DO15.Location = New System.Drawing.Point(157, 384)
        Me.Button_DO15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO15.Name = "Button_DO15"
        Me.Button_DO15.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO15.TabIndex = 15
        Me.Button_DO15.Text = "DO15[OFF]"
        Me.Button_DO15.UseVisualStyleBackColor = True
        '
        'Button_DO9
        '
        Me.Button_DO9.Location = New System.Drawing.Point(157, 79)
        Me.Button_DO9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO9.Name = "Button_DO9"
        Me.Button_DO9.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO9.TabIndex = 14
        Me.Button_DO9.Text = "DO9[OFF]"
        Me.Button_DO9.UseVisualStyleBackColor = True
        '
        'Button_DO10
        '
        Me.Button_DO10.Location = New System.Drawing.Point(157, 128)
        Me.Button_DO10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO10.Name = "Button_DO10"
        Me.Button_DO10.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO10.TabIndex = 13
        Me.Button_DO10.Text = "DO10[OFF]"
        Me.Button_DO10.UseVisualStyleBackColor = True
        '
        'Button_DO11
        '
        Me.Button_DO11.Location = New System.Drawing.Point(157, 184)
        Me.Button_DO11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO11.Name = "Button_DO11"
        Me.Button_DO11.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO11.TabIndex = 12
        Me.Button_DO11.Text = "DO11[OFF]"
        Me.Button_DO11.UseVisualStyleBackColor = True
        '
        'Button_DO12
        '
        Me.Button_DO12.Location = New System.Drawing.Point(157, 235)
        Me.Button_DO12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO12.Name = "Button_DO12"
        Me.Button_DO12.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO12.TabIndex = 11
        Me.Button_DO12.Text = "DO12[OFF]"
        Me.Button_DO12.UseVisualStyleBackColor = True
        '
        'Button_DO13
        '
        Me.Button_DO13.Location = New System.Drawing.Point(157, 283)
        Me.Button_DO13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO13.Name = "Button_DO13"
        Me.Button_DO13.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO13.TabIndex = 10
        Me.Button_DO13.Text = "DO13[OFF]"
        Me.Button_DO13.UseVisualStyleBackColor = True
        '
        'Button_DO14
        '
        Me.Button_DO14.Location = New System.Drawing.Point(157, 335)
        Me.Button_DO14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO14.Name = "Button_DO14"
        Me.Button_DO14.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO14.TabIndex = 9
        Me.Button_DO14.Text = "DO14[OFF]"
        Me.Button_DO14.UseVisualStyleBackColor = True
        '
        'Button_DO8
        '
        Me.Button_DO8.Location = New System.Drawing.Point(157, 28)
        Me.Button_DO8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO8.Name = "Button_DO8"
        Me.Button_DO8.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO8.TabIndex = 8
        Me.Button_DO8.Text = "DO8[OFF]"
        Me.Button_DO8.UseVisualStyleBackColor = True
        '
        'Button_DO7
        '
        Me.Button_DO7.Location = New System.Drawing.Point(35, 384)
        Me.Button_DO7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO7.Name = "Button_DO7"
        Me.Button_DO7.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO7.TabIndex = 7
        Me.Button_DO7.Text = "DO7[OFF]"
        Me.Button_DO7.UseVisualStyleBackColor = True
        '
        'Button_DO1
        '
        Me.Button_DO1.Location = New System.Drawing.Point(35, 79)
        Me.Button_DO1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO1.Name = "Button_DO1"
        Me.Button_DO1.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO1.TabIndex = 6
        Me.Button_DO1.Text = "DO1[OFF]"
        Me.Button_DO1.UseVisualStyleBackColor = True
        '
        'Button_DO2
        '
        Me.Button_DO2.Location = New System.Drawing.Point(35, 128)
        Me.Button_DO2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO2.Name = "Button_DO2"
        Me.Button_DO2.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO2.TabIndex = 5
        Me.Button_DO2.Text = "DO2[OFF]"
        Me.Button_DO2.UseVisualStyleBackColor = True
        '
        'Button_DO3
        '
        Me.Button_DO3.Location = New System.Drawing.Point(35, 184)
        Me.Button_DO3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO3.Name = "Button_DO3"
        Me.Button_DO3.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO3.TabIndex = 4
        Me.Button_DO3.Text = "DO3[OFF]"
        Me.Button_DO3.UseVisualStyleBackColor = True
        '
        'Button_DO4
        '
        Me.Button_DO4.Location = New System.Drawing.Point(35, 235)
        Me.Button_DO4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO4.Name = "Button_DO4"
        Me.Button_DO4.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO4.TabIndex = 3
        Me.Button_DO4.Text = "DO4[OFF]"
        Me.Button_DO4.UseVisualStyleBackColor = True
        '
        'Button_DO5
        '
        Me.Button_DO5.Location = New System.Drawing.Point(35, 283)
        Me.Button_DO5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO5.Name = "Button_DO5"
        Me.Button_DO5.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO5.TabIndex = 2
        Me.Button_DO5.Text = "DO5[OFF]"
        Me.Button_DO5.UseVisualStyleBackColor = True
        '
        'Button_DO6
        '
        Me.Button_DO6.Location = New System.Drawing.Point(35, 335)
        Me.Button_DO6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO6.Name = "Button_DO6"
        Me.Button_DO6.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO6.TabIndex = 1
        Me.Button_DO6.Text = "DO6[OFF]"
        Me.Button_DO6.UseVisualStyleBackColor = True
        '
        'Button_DO0
        '
        Me.Button_DO0.Location = New System.Drawing.Point(35, 28)
        Me.Button_DO0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DO0.Name = "Button_DO0"
        Me.Button_DO0.Size = New System.Drawing.Size(100, 31)
        Me.Button_DO0.TabIndex = 0
        Me.Button_DO0.Text = "DO0[OFF]"
        Me.Button_DO0.UseVisualStyleBackColor = True
        '
        'Button_DI1
        '
        Me.Button_DI1.Location = New System.Drawing.Point(35, 79)
        Me.Button_DI1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI1.Name = "Button_DI1"
        Me.Button_DI1.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI1.TabIndex = 6
        Me.Button_DI1.Text = "DI1[OFF]"
        Me.Button_DI1.UseVisualStyleBackColor = True
        '
        'Button_DI2
        '
        Me.Button_DI2.Location = New System.Drawing.Point(35, 128)
        Me.Button_DI2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI2.Name = "Button_DI2"
        Me.Button_DI2.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI2.TabIndex = 5
        Me.Button_DI2.Text = "DI2[OFF]"
        Me.Button_DI2.UseVisualStyleBackColor = True
        '
        'Button_DI3
        '
        Me.Button_DI3.Location = New System.Drawing.Point(35, 184)
        Me.Button_DI3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI3.Name = "Button_DI3"
        Me.Button_DI3.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI3.TabIndex = 4
        Me.Button_DI3.Text = "DI3[OFF]"
        Me.Button_DI3.UseVisualStyleBackColor = True
        '
        'Button_DI0
        '
        Me.Button_DI0.Location = New System.Drawing.Point(35, 28)
        Me.Button_DI0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI0.Name = "Button_DI0"
        Me.Button_DI0.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI0.TabIndex = 0
        Me.Button_DI0.Text = "DI0[OFF]"
        Me.Button_DI0.UseVisualStyleBackColor = True
        '
        'Button_DI4
        '
        Me.Button_DI4.Location = New System.Drawing.Point(35, 235)
        Me.Button_DI4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI4.Name = "Button_DI4"
        Me.Button_DI4.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI4.TabIndex = 3
        Me.Button_DI4.Text = "DI4[OFF]"
        Me.Button_DI4.UseVisualStyleBackColor = True
        '
        'Button_DI7
        '
        Me.Button_DI7.Location = New System.Drawing.Point(35, 384)
        Me.Button_DI7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI7.Name = "Button_DI7"
        Me.Button_DI7.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI7.TabIndex = 7
        Me.Button_DI7.Text = "DI7[OFF]"
        Me.Button_DI7.UseVisualStyleBackColor = True
        '
        'GroupBox_DI
        '
        Me.GroupBox_DI.Controls.Add(Me.Button_DI15)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI9)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI10)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI11)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI12)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI13)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI14)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI8)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI7)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI1)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI2)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI3)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI4)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI5)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI6)
        Me.GroupBox_DI.Controls.Add(Me.Button_DI0)
        Me.GroupBox_DI.Location = New System.Drawing.Point(331, 16)
        Me.GroupBox_DI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_DI.Name = "GroupBox_DI"
        Me.GroupBox_DI.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_DI.Size = New System.Drawing.Size(296, 431)
        Me.GroupBox_DI.TabIndex = 8
        Me.GroupBox_DI.TabStop = False
        Me.GroupBox_DI.Text = "DI"
        '
        'Button_DI15
        '
        Me.Button_DI15.Location = New System.Drawing.Point(163, 384)
        Me.Button_DI15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI15.Name = "Button_DI15"
        Me.Button_DI15.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI15.TabIndex = 15
        Me.Button_DI15.Text = "DI15[OFF]"
        Me.Button_DI15.UseVisualStyleBackColor = True
        '
        'Button_DI9
        '
        Me.Button_DI9.Location = New System.Drawing.Point(163, 79)
        Me.Button_DI9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI9.Name = "Button_DI9"
        Me.Button_DI9.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI9.TabIndex = 14
        Me.Button_DI9.Text = "DI9[OFF]"
        Me.Button_DI9.UseVisualStyleBackColor = True
        '
        'Button_DI10
        '
        Me.Button_DI10.Location = New System.Drawing.Point(163, 128)
        Me.Button_DI10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI10.Name = "Button_DI10"
        Me.Button_DI10.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI10.TabIndex = 13
        Me.Button_DI10.Text = "DI10[OFF]"
        Me.Button_DI10.UseVisualStyleBackColor = True
        '
        'Button_DI11
        '
        Me.Button_DI11.Location = New System.Drawing.Point(163, 184)
        Me.Button_DI11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI11.Name = "Button_DI11"
        Me.Button_DI11.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI11.TabIndex = 12
        Me.Button_DI11.Text = "DI11[OFF]"
        Me.Button_DI11.UseVisualStyleBackColor = True
        '
        'Button_DI12
        '
        Me.Button_DI12.Location = New System.Drawing.Point(163, 235)
        Me.Button_DI12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI12.Name = "Button_DI12"
        Me.Button_DI12.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI12.TabIndex = 11
        Me.Button_DI12.Text = "DI12[OFF]"
        Me.Button_DI12.UseVisualStyleBackColor = True
        '
        'Button_DI13
        '
        Me.Button_DI13.Location = New System.Drawing.Point(163, 283)
        Me.Button_DI13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI13.Name = "Button_DI13"
        Me.Button_DI13.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI13.TabIndex = 10
        Me.Button_DI13.Text = "DI13[OFF]"
        Me.Button_DI13.UseVisualStyleBackColor = True
        '
        'Button_DI14
        '
        Me.Button_DI14.Location = New System.Drawing.Point(163, 335)
        Me.Button_DI14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI14.Name = "Button_DI14"
        Me.Button_DI14.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI14.TabIndex = 9
        Me.Button_DI14.Text = "DI14[OFF]"
        Me.Button_DI14.UseVisualStyleBackColor = True
        '
        'Button_DI8
        '
        Me.Button_DI8.Location = New System.Drawing.Point(163, 28)
        Me.Button_DI8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI8.Name = "Button_DI8"
        Me.Button_DI8.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI8.TabIndex = 8
        Me.Button_DI8.Text = "DI8[OFF]"
        Me.Button_DI8.UseVisualStyleBackColor = True
        '
        'Button_DI5
        '
        Me.Button_DI5.Location = New System.Drawing.Point(35, 283)
        Me.Button_DI5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI5.Name = "Button_DI5"
        Me.Button_DI5.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI5.TabIndex = 2
        Me.Button_DI5.Text = "DI5[OFF]"
        Me.Button_DI5.UseVisualStyleBackColor = True
        '
        'Button_DI6
        '
        Me.Button_DI6.Location = New System.Drawing.Point(35, 335)
        Me.Button_DI6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_DI6.Name = "Button_DI6"
        Me.Button_DI6.Size = New System.Drawing.Size(100, 31)
        Me.Button_DI6.TabIndex = 1
        Me.Button_DI6.Text = "DI6[OFF]"
        Me.Button_DI6.UseVisualStyleBackColor = True
        '
        'Button_ReadDI
        '
        Me.Button_ReadDI.Location = New System.Drawing.Point(365, 455)
        Me.Button_ReadDI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_ReadDI.Name = "Button_ReadDI"
        Me.Button_ReadDI.Size = New System.Drawing.Size(100, 31)
        Me.Button_ReadDI.TabIndex = 9
        Me.Button_ReadDI.Text = "Read DI"
        Me.Button_ReadDI.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 503)
        Me.Controls.Add(Me.Button_ReadDI)
        Me.Controls.Add(Me.GroupBox_DI)
        Me.Controls.Add(Me.GroupBox_DO)
        Me.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "PCI2312_DIO"
        Me.GroupBox_DO.ResumeLayout(False)
        Me.GroupBox_DI.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_DO As System.Windows.Forms.GroupBox
    Friend WithEvents Button_DO0 As System.Windows.Forms.Button
    Friend WithEvents Button_DO7 As System.Windows.Forms.Button
    Friend WithEvents Button_DO1 As System.Windows.Forms.Button
    Friend WithEvents Button_DO2 As System.Windows.Forms.Button
    Friend WithEvents Button_DO3 As System.Windows.Forms.Button
    Friend WithEvents Button_DO4 As System.Windows.Forms.Button
    Friend WithEvents Button_DO5 As System.Windows.Forms.Button
    Friend WithEvents Button_DO6 As System.Windows.Forms.Button
    Friend WithEvents Button_DI1 As System.Windows.Forms.Button
    Friend WithEvents Button_DI2 As System.Windows.Forms.Button
    Friend WithEvents Button_DI3 As System.Windows.Forms.Button
    Friend WithEvents Button_DI0 As System.Windows.Forms.Button
    Friend WithEvents Button_DI4 As System.Windows.Forms.Button
    Friend WithEvents Button_DI7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox_DI As System.Windows.Forms.GroupBox
    Friend WithEvents Button_DI5 As System.Windows.Forms.Button
    Friend WithEvents Button_DI6 As System.Windows.Forms.Button
    Friend WithEvents Button_ReadDI As System.Windows.Forms.Button
    Friend WithEvents Button_DO15 As System.Windows.Forms.Button
    Friend WithEvents Button_DO9 As System.Windows.Forms.Button
    Friend WithEvents Button_DO10 As System.Windows.Forms.Button
    Friend WithEvents Button_DO11 As System.Windows.Forms.Button
    Friend WithEvents Button_DO12 As System.Windows.Forms.Button
    Friend WithEvents Button_DO13 As System.Windows.Forms.Button
    Friend WithEvents Button_DO14 As System.Windows.Forms.Button
    Friend WithEvents Button_DO8 As System.Windows.Forms.Button
    Friend WithEvents Button_DI15 As System.Windows.Forms.Button
    Friend WithEvents Button_DI9 As System.Windows.Forms.Button
    Friend WithEvents Button_DI10 As System.Windows.Forms.Button
    Friend WithEvents Button_DI11 As System.Windows.Forms.Button
    Friend WithEvents Button_DI12 As System.Windows.Forms.Button
    Friend WithEvents Button_DI13 As System.Windows.Forms.Button
    Friend WithEvents Button_DI14 As System.Windows.Forms.Button
    Friend WithEvents Button_DI8 As System.Windows.Forms.Button

End Class
