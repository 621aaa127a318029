<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 第二關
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
        Me.OVER.Location = New System.Drawing.Point(237, 77)
        Me.OVER.Name = "OVER"
        Me.OVER.Size = New System.Drawing.Size(150, 50)
        Me.OVER.TabIndex = 72
        Me.OVER.Text = "GAME OVER"
        Me.OVER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '下一關
        '
        Me.下一關.Location = New System.Drawing.Point(440, 66)
        Me.下一關.Name = "下一關"
        Me.下一關.Size = New System.Drawing.Size(100, 35)
        Me.下一關.TabIndex = 71
        Me.下一關.Text = "下一關"
        Me.下一關.UseVisualStyleBackColor = True
        '
        '結束
        '
        Me.結束.Location = New System.Drawing.Point(440, 25)
        Me.結束.Name = "結束"
        Me.結束.Size = New System.Drawing.Size(100, 35)
        Me.結束.TabIndex = 70
        Me.結束.Text = "結束"
        Me.結束.UseVisualStyleBackColor = True
        '
        '再玩一次
        '
        Me.再玩一次.Location = New System.Drawing.Point(334, 25)
        Me.再玩一次.Name = "再玩一次"
        Me.再玩一次.Size = New System.Drawing.Size(100, 35)
        Me.再玩一次.TabIndex = 69
        Me.再玩一次.Text = "在玩一次"
        Me.再玩一次.UseVisualStyleBackColor = True
        '
        'P16
        '
        Me.P16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P16.Location = New System.Drawing.Point(347, 363)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(60, 60)
        Me.P16.TabIndex = 68
        Me.P16.TabStop = False
        '
        'P15
        '
        Me.P15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P15.Location = New System.Drawing.Point(281, 363)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(60, 60)
        Me.P15.TabIndex = 67
        Me.P15.TabStop = False
        '
        'P14
        '
        Me.P14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P14.Location = New System.Drawing.Point(215, 363)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(60, 60)
        Me.P14.TabIndex = 66
        Me.P14.TabStop = False
        '
        'P13
        '
        Me.P13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P13.Location = New System.Drawing.Point(149, 363)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(60, 60)
        Me.P13.TabIndex = 65
        Me.P13.TabStop = False
        '
        'P12
        '
        Me.P12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P12.Location = New System.Drawing.Point(347, 297)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(60, 60)
        Me.P12.TabIndex = 64
        Me.P12.TabStop = False
        '
        'P11
        '
        Me.P11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P11.Location = New System.Drawing.Point(281, 297)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(60, 60)
        Me.P11.TabIndex = 63
        Me.P11.TabStop = False
        '
        'P10
        '
        Me.P10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P10.Location = New System.Drawing.Point(215, 297)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(60, 60)
        Me.P10.TabIndex = 62
        Me.P10.TabStop = False
        '
        'P9
        '
        Me.P9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P9.Location = New System.Drawing.Point(149, 297)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(60, 60)
        Me.P9.TabIndex = 61
        Me.P9.TabStop = False
        '
        'P8
        '
        Me.P8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P8.Location = New System.Drawing.Point(347, 231)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(60, 60)
        Me.P8.TabIndex = 60
        Me.P8.TabStop = False
        '
        'P7
        '
        Me.P7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P7.Location = New System.Drawing.Point(281, 231)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(60, 60)
        Me.P7.TabIndex = 59
        Me.P7.TabStop = False
        '
        'P6
        '
        Me.P6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P6.Location = New System.Drawing.Point(215, 231)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(60, 60)
        Me.P6.TabIndex = 58
        Me.P6.TabStop = False
        '
        'P5
        '
        Me.P5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P5.Location = New System.Drawing.Point(149, 231)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(60, 60)
        Me.P5.TabIndex = 57
        Me.P5.TabStop = False
        '
        'P4
        '
        Me.P4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P4.Location = New System.Drawing.Point(347, 165)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(60, 60)
        Me.P4.TabIndex = 56
        Me.P4.TabStop = False
        '
        'P3
        '
        Me.P3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P3.Location = New System.Drawing.Point(281, 165)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(60, 60)
        Me.P3.TabIndex = 55
        Me.P3.TabStop = False
        '
        'P2
        '
        Me.P2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P2.Location = New System.Drawing.Point(215, 165)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(60, 60)
        Me.P2.TabIndex = 54
        Me.P2.TabStop = False
        '
        'P1
        '
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1.Location = New System.Drawing.Point(149, 165)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(60, 60)
        Me.P1.TabIndex = 53
        Me.P1.TabStop = False
        '
        '秒數
        '
        Me.秒數.Font = New System.Drawing.Font("新細明體", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.秒數.ForeColor = System.Drawing.Color.Blue
        Me.秒數.Location = New System.Drawing.Point(12, 25)
        Me.秒數.Name = "秒數"
        Me.秒數.Size = New System.Drawing.Size(75, 42)
        Me.秒數.TabIndex = 73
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
        '第二關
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
        Me.Name = "第二關"
        Me.Text = "第二關"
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
