<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 第三關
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
        Me.components = New System.ComponentModel.Container()
        Me.OVER = New System.Windows.Forms.Label()
        Me.下一關 = New System.Windows.Forms.Button()
        Me.結束 = New System.Windows.Forms.Button()
        Me.再玩一次 = New System.Windows.Forms.Button()
        Me.P25 = New System.Windows.Forms.PictureBox()
        Me.P24 = New System.Windows.Forms.PictureBox()
        Me.P23 = New System.Windows.Forms.PictureBox()
        Me.P22 = New System.Windows.Forms.PictureBox()
        Me.P21 = New System.Windows.Forms.PictureBox()
        Me.P20 = New System.Windows.Forms.PictureBox()
        Me.P19 = New System.Windows.Forms.PictureBox()
        Me.P18 = New System.Windows.Forms.PictureBox()
        Me.P17 = New System.Windows.Forms.PictureBox()
        Me.P16 = New System.Windows.Forms.PictureBox()
        Me.P15 = New System.Windows.Forms.PictureBox()
        Me.P14 = New System.Windows.Forms.PictureBox()
        Me.P13 = New System.Windows.Forms.PictureBox()
        Me.P12 = New System.Windows.Forms.PictureBox()
        Me.P11 = New System.Windows.Forms.PictureBox()
        Me.P10 = New System.Windows.Forms.PictureBox()
        Me.P9 = New System.Windows.Forms.PictureBox()
        Me.P8 = New System.Windows.Forms.PictureBox()
        Me.P7 = New System.Windows.Forms.PictureBox()
        Me.P6 = New System.Windows.Forms.PictureBox()
        Me.P5 = New System.Windows.Forms.PictureBox()
        Me.P4 = New System.Windows.Forms.PictureBox()
        Me.P3 = New System.Windows.Forms.PictureBox()
        Me.P2 = New System.Windows.Forms.PictureBox()
        Me.P1 = New System.Windows.Forms.PictureBox()
        Me.秒數 = New System.Windows.Forms.Label()
        Me.停止 = New System.Windows.Forms.Timer(Me.components)
        Me.計時 = New System.Windows.Forms.Timer(Me.components)
        Me.蓋牌 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.P25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OVER
        '
        Me.OVER.BackColor = System.Drawing.Color.Pink
        Me.OVER.Font = New System.Drawing.Font("Showcard Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OVER.ForeColor = System.Drawing.Color.Red
        Me.OVER.Location = New System.Drawing.Point(217, 87)
        Me.OVER.Name = "OVER"
        Me.OVER.Size = New System.Drawing.Size(150, 50)
        Me.OVER.TabIndex = 115
        Me.OVER.Text = "GAME OVER"
        Me.OVER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '下一關
        '
        Me.下一關.Location = New System.Drawing.Point(451, 70)
        Me.下一關.Name = "下一關"
        Me.下一關.Size = New System.Drawing.Size(100, 35)
        Me.下一關.TabIndex = 114
        Me.下一關.Text = "下一關"
        Me.下一關.UseVisualStyleBackColor = True
        '
        '結束
        '
        Me.結束.Location = New System.Drawing.Point(451, 29)
        Me.結束.Name = "結束"
        Me.結束.Size = New System.Drawing.Size(100, 35)
        Me.結束.TabIndex = 113
        Me.結束.Text = "結束"
        Me.結束.UseVisualStyleBackColor = True
        '
        '再玩一次
        '
        Me.再玩一次.Location = New System.Drawing.Point(345, 29)
        Me.再玩一次.Name = "再玩一次"
        Me.再玩一次.Size = New System.Drawing.Size(100, 35)
        Me.再玩一次.TabIndex = 112
        Me.再玩一次.Text = "在玩一次"
        Me.再玩一次.UseVisualStyleBackColor = True
        '
        'P25
        '
        Me.P25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P25.Location = New System.Drawing.Point(385, 426)
        Me.P25.Name = "P25"
        Me.P25.Size = New System.Drawing.Size(60, 60)
        Me.P25.TabIndex = 111
        Me.P25.TabStop = False
        '
        'P24
        '
        Me.P24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P24.Location = New System.Drawing.Point(319, 426)
        Me.P24.Name = "P24"
        Me.P24.Size = New System.Drawing.Size(60, 60)
        Me.P24.TabIndex = 110
        Me.P24.TabStop = False
        '
        'P23
        '
        Me.P23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P23.Location = New System.Drawing.Point(253, 426)
        Me.P23.Name = "P23"
        Me.P23.Size = New System.Drawing.Size(60, 60)
        Me.P23.TabIndex = 109
        Me.P23.TabStop = False
        '
        'P22
        '
        Me.P22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P22.Location = New System.Drawing.Point(187, 426)
        Me.P22.Name = "P22"
        Me.P22.Size = New System.Drawing.Size(60, 60)
        Me.P22.TabIndex = 108
        Me.P22.TabStop = False
        '
        'P21
        '
        Me.P21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P21.Location = New System.Drawing.Point(121, 426)
        Me.P21.Name = "P21"
        Me.P21.Size = New System.Drawing.Size(60, 60)
        Me.P21.TabIndex = 107
        Me.P21.TabStop = False
        '
        'P20
        '
        Me.P20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P20.Location = New System.Drawing.Point(385, 360)
        Me.P20.Name = "P20"
        Me.P20.Size = New System.Drawing.Size(60, 60)
        Me.P20.TabIndex = 106
        Me.P20.TabStop = False
        '
        'P19
        '
        Me.P19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P19.Location = New System.Drawing.Point(319, 360)
        Me.P19.Name = "P19"
        Me.P19.Size = New System.Drawing.Size(60, 60)
        Me.P19.TabIndex = 105
        Me.P19.TabStop = False
        '
        'P18
        '
        Me.P18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P18.Location = New System.Drawing.Point(253, 360)
        Me.P18.Name = "P18"
        Me.P18.Size = New System.Drawing.Size(60, 60)
        Me.P18.TabIndex = 104
        Me.P18.TabStop = False
        '
        'P17
        '
        Me.P17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P17.Location = New System.Drawing.Point(187, 360)
        Me.P17.Name = "P17"
        Me.P17.Size = New System.Drawing.Size(60, 60)
        Me.P17.TabIndex = 103
        Me.P17.TabStop = False
        '
        'P16
        '
        Me.P16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P16.Location = New System.Drawing.Point(121, 360)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(60, 60)
        Me.P16.TabIndex = 102
        Me.P16.TabStop = False
        '
        'P15
        '
        Me.P15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P15.Location = New System.Drawing.Point(385, 294)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(60, 60)
        Me.P15.TabIndex = 101
        Me.P15.TabStop = False
        '
        'P14
        '
        Me.P14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P14.Location = New System.Drawing.Point(319, 294)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(60, 60)
        Me.P14.TabIndex = 100
        Me.P14.TabStop = False
        '
        'P13
        '
        Me.P13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P13.Location = New System.Drawing.Point(253, 294)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(60, 60)
        Me.P13.TabIndex = 99
        Me.P13.TabStop = False
        '
        'P12
        '
        Me.P12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P12.Location = New System.Drawing.Point(187, 294)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(60, 60)
        Me.P12.TabIndex = 98
        Me.P12.TabStop = False
        '
        'P11
        '
        Me.P11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P11.Location = New System.Drawing.Point(121, 294)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(60, 60)
        Me.P11.TabIndex = 97
        Me.P11.TabStop = False
        '
        'P10
        '
        Me.P10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P10.Location = New System.Drawing.Point(385, 228)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(60, 60)
        Me.P10.TabIndex = 96
        Me.P10.TabStop = False
        '
        'P9
        '
        Me.P9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P9.Location = New System.Drawing.Point(319, 228)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(60, 60)
        Me.P9.TabIndex = 95
        Me.P9.TabStop = False
        '
        'P8
        '
        Me.P8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P8.Location = New System.Drawing.Point(253, 228)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(60, 60)
        Me.P8.TabIndex = 94
        Me.P8.TabStop = False
        '
        'P7
        '
        Me.P7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P7.Location = New System.Drawing.Point(187, 228)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(60, 60)
        Me.P7.TabIndex = 93
        Me.P7.TabStop = False
        '
        'P6
        '
        Me.P6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P6.Location = New System.Drawing.Point(121, 228)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(60, 60)
        Me.P6.TabIndex = 92
        Me.P6.TabStop = False
        '
        'P5
        '
        Me.P5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P5.Location = New System.Drawing.Point(385, 162)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(60, 60)
        Me.P5.TabIndex = 91
        Me.P5.TabStop = False
        '
        'P4
        '
        Me.P4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P4.Location = New System.Drawing.Point(319, 162)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(60, 60)
        Me.P4.TabIndex = 90
        Me.P4.TabStop = False
        '
        'P3
        '
        Me.P3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P3.Location = New System.Drawing.Point(253, 162)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(60, 60)
        Me.P3.TabIndex = 89
        Me.P3.TabStop = False
        '
        'P2
        '
        Me.P2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P2.Location = New System.Drawing.Point(187, 162)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(60, 60)
        Me.P2.TabIndex = 88
        Me.P2.TabStop = False
        '
        'P1
        '
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1.Location = New System.Drawing.Point(121, 162)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(60, 60)
        Me.P1.TabIndex = 87
        Me.P1.TabStop = False
        '
        '秒數
        '
        Me.秒數.Font = New System.Drawing.Font("新細明體", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.秒數.ForeColor = System.Drawing.Color.Blue
        Me.秒數.Location = New System.Drawing.Point(12, 22)
        Me.秒數.Name = "秒數"
        Me.秒數.Size = New System.Drawing.Size(75, 42)
        Me.秒數.TabIndex = 116
        Me.秒數.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '停止
        '
        Me.停止.Interval = 50
        '
        '計時
        '
        Me.計時.Interval = 1000
        '
        '蓋牌
        '
        Me.蓋牌.Interval = 10
        '
        '第三關
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.x1
        Me.ClientSize = New System.Drawing.Size(584, 562)
        Me.Controls.Add(Me.秒數)
        Me.Controls.Add(Me.OVER)
        Me.Controls.Add(Me.下一關)
        Me.Controls.Add(Me.結束)
        Me.Controls.Add(Me.再玩一次)
        Me.Controls.Add(Me.P25)
        Me.Controls.Add(Me.P24)
        Me.Controls.Add(Me.P23)
        Me.Controls.Add(Me.P22)
        Me.Controls.Add(Me.P21)
        Me.Controls.Add(Me.P20)
        Me.Controls.Add(Me.P19)
        Me.Controls.Add(Me.P18)
        Me.Controls.Add(Me.P17)
        Me.Controls.Add(Me.P16)
        Me.Controls.Add(Me.P15)
        Me.Controls.Add(Me.P14)
        Me.Controls.Add(Me.P13)
        Me.Controls.Add(Me.P12)
        Me.Controls.Add(Me.P11)
        Me.Controls.Add(Me.P10)
        Me.Controls.Add(Me.P9)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P1)
        Me.Name = "第三關"
        Me.Text = "第三關"
        CType(Me.P25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OVER As System.Windows.Forms.Label
    Friend WithEvents 下一關 As System.Windows.Forms.Button
    Friend WithEvents 結束 As System.Windows.Forms.Button
    Friend WithEvents 再玩一次 As System.Windows.Forms.Button
    Friend WithEvents P25 As System.Windows.Forms.PictureBox
    Friend WithEvents P24 As System.Windows.Forms.PictureBox
    Friend WithEvents P23 As System.Windows.Forms.PictureBox
    Friend WithEvents P22 As System.Windows.Forms.PictureBox
    Friend WithEvents P21 As System.Windows.Forms.PictureBox
    Friend WithEvents P20 As System.Windows.Forms.PictureBox
    Friend WithEvents P19 As System.Windows.Forms.PictureBox
    Friend WithEvents P18 As System.Windows.Forms.PictureBox
    Friend WithEvents P17 As System.Windows.Forms.PictureBox
    Friend WithEvents P16 As System.Windows.Forms.PictureBox
    Friend WithEvents P15 As System.Windows.Forms.PictureBox
    Friend WithEvents P14 As System.Windows.Forms.PictureBox
    Friend WithEvents P13 As System.Windows.Forms.PictureBox
    Friend WithEvents P12 As System.Windows.Forms.PictureBox
    Friend WithEvents P11 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P9 As System.Windows.Forms.PictureBox
    Friend WithEvents P8 As System.Windows.Forms.PictureBox
    Friend WithEvents P7 As System.Windows.Forms.PictureBox
    Friend WithEvents P6 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents 秒數 As System.Windows.Forms.Label
    Friend WithEvents 停止 As System.Windows.Forms.Timer
    Friend WithEvents 計時 As System.Windows.Forms.Timer
    Friend WithEvents 蓋牌 As System.Windows.Forms.Timer
End Class
