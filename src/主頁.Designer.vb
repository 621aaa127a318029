<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 主頁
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
        Me.遊戲開始 = New System.Windows.Forms.Button()
        Me.說明 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '遊戲開始
        '
        Me.遊戲開始.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.遊戲開始.ForeColor = System.Drawing.Color.Red
        Me.遊戲開始.Location = New System.Drawing.Point(73, 190)
        Me.遊戲開始.Name = "遊戲開始"
        Me.遊戲開始.Size = New System.Drawing.Size(171, 70)
        Me.遊戲開始.TabIndex = 0
        Me.遊戲開始.Text = "遊戲開始"
        Me.遊戲開始.UseVisualStyleBackColor = True
        '
        '說明
        '
        Me.說明.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.說明.ForeColor = System.Drawing.Color.Red
        Me.說明.Location = New System.Drawing.Point(73, 283)
        Me.說明.Name = "說明"
        Me.說明.Size = New System.Drawing.Size(171, 70)
        Me.說明.TabIndex = 1
        Me.說明.Text = "遊戲玩法"
        Me.說明.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(24, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(448, 127)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "記憶翻牌"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.貓耳蘿莉
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(305, 242)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(147, 193)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        '主頁
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._80458PIC6fy_1024
        Me.ClientSize = New System.Drawing.Size(484, 462)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.說明)
        Me.Controls.Add(Me.遊戲開始)
        Me.Name = "主頁"
        Me.Text = "主頁-示範小組製作"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 遊戲開始 As System.Windows.Forms.Button
    Friend WithEvents 說明 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
