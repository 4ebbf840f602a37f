<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BossTimer
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Enabled_chk = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OP_num = New System.Windows.Forms.NumericUpDown()
        CType(Me.OP_num, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Enabled_chk
        '
        Me.Enabled_chk.AutoSize = True
        Me.Enabled_chk.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Enabled_chk.Location = New System.Drawing.Point(12, 12)
        Me.Enabled_chk.Name = "Enabled_chk"
        Me.Enabled_chk.Size = New System.Drawing.Size(150, 16)
        Me.Enabled_chk.TabIndex = 0
        Me.Enabled_chk.Text = "보스 타이머 오버레이"
        Me.Enabled_chk.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 64)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "오버레이 위치 변경"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "투명도 (%)"
        '
        'OP_num
        '
        Me.OP_num.Location = New System.Drawing.Point(120, 35)
        Me.OP_num.Name = "OP_num"
        Me.OP_num.Size = New System.Drawing.Size(62, 21)
        Me.OP_num.TabIndex = 1
        '
        'BossTimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(194, 99)
        Me.Controls.Add(Me.OP_num)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Enabled_chk)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BossTimer"
        Me.Text = "보스 타이머"
        CType(Me.OP_num, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Enabled_chk As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents OP_num As NumericUpDown
End Class
