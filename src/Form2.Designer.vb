<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Item1_lbl = New System.Windows.Forms.Label()
        Me.Time1_lbl = New System.Windows.Forms.Label()
        Me.Item2_lbl = New System.Windows.Forms.Label()
        Me.Item3_lbl = New System.Windows.Forms.Label()
        Me.Time2_lbl = New System.Windows.Forms.Label()
        Me.Item4_lbl = New System.Windows.Forms.Label()
        Me.Time3_lbl = New System.Windows.Forms.Label()
        Me.Time4_lbl = New System.Windows.Forms.Label()
        Me.Time5_lbl = New System.Windows.Forms.Label()
        Me.Item5_lbl = New System.Windows.Forms.Label()
        Me.NowTimer_lbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ItemQ_lbl = New System.Windows.Forms.Label()
        Me.TimeQ_lbl = New System.Windows.Forms.Label()
        Me.Item6_lbl = New System.Windows.Forms.Label()
        Me.Item7_lbl = New System.Windows.Forms.Label()
        Me.Time6_lbl = New System.Windows.Forms.Label()
        Me.Time7_lbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Item1_lbl
        '
        Me.Item1_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item1_lbl.ForeColor = System.Drawing.Color.White
        Me.Item1_lbl.Location = New System.Drawing.Point(3, 61)
        Me.Item1_lbl.Name = "Item1_lbl"
        Me.Item1_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item1_lbl.TabIndex = 0
        Me.Item1_lbl.Text = "                          "
        Me.Item1_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Time1_lbl
        '
        Me.Time1_lbl.AutoSize = True
        Me.Time1_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time1_lbl.ForeColor = System.Drawing.Color.White
        Me.Time1_lbl.Location = New System.Drawing.Point(209, 60)
        Me.Time1_lbl.Name = "Time1_lbl"
        Me.Time1_lbl.Size = New System.Drawing.Size(44, 18)
        Me.Time1_lbl.TabIndex = 0
        Me.Time1_lbl.Text = "    "
        '
        'Item2_lbl
        '
        Me.Item2_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item2_lbl.ForeColor = System.Drawing.Color.White
        Me.Item2_lbl.Location = New System.Drawing.Point(3, 90)
        Me.Item2_lbl.Name = "Item2_lbl"
        Me.Item2_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item2_lbl.TabIndex = 0
        Me.Item2_lbl.Text = "                          "
        Me.Item2_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Item3_lbl
        '
        Me.Item3_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item3_lbl.ForeColor = System.Drawing.Color.White
        Me.Item3_lbl.Location = New System.Drawing.Point(3, 119)
        Me.Item3_lbl.Name = "Item3_lbl"
        Me.Item3_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item3_lbl.TabIndex = 0
        Me.Item3_lbl.Text = "                          "
        Me.Item3_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Time2_lbl
        '
        Me.Time2_lbl.AutoSize = True
        Me.Time2_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time2_lbl.ForeColor = System.Drawing.Color.White
        Me.Time2_lbl.Location = New System.Drawing.Point(209, 89)
        Me.Time2_lbl.Name = "Time2_lbl"
        Me.Time2_lbl.Size = New System.Drawing.Size(44, 18)
        Me.Time2_lbl.TabIndex = 0
        Me.Time2_lbl.Text = "    "
        '
        'Item4_lbl
        '
        Me.Item4_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item4_lbl.ForeColor = System.Drawing.Color.White
        Me.Item4_lbl.Location = New System.Drawing.Point(3, 148)
        Me.Item4_lbl.Name = "Item4_lbl"
        Me.Item4_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item4_lbl.TabIndex = 0
        Me.Item4_lbl.Text = "                          "
        Me.Item4_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Time3_lbl
        '
        Me.Time3_lbl.AutoSize = True
        Me.Time3_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time3_lbl.ForeColor = System.Drawing.Color.White
        Me.Time3_lbl.Location = New System.Drawing.Point(209, 118)
        Me.Time3_lbl.Name = "Time3_lbl"
        Me.Time3_lbl.Size = New System.Drawing.Size(44, 18)
        Me.Time3_lbl.TabIndex = 0
        Me.Time3_lbl.Text = "    "
        '
        'Time4_lbl
        '
        Me.Time4_lbl.AutoSize = True
        Me.Time4_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time4_lbl.ForeColor = System.Drawing.Color.White
        Me.Time4_lbl.Location = New System.Drawing.Point(209, 147)
        Me.Time4_lbl.Name = "Time4_lbl"
        Me.Time4_lbl.Size = New System.Drawing.Size(44, 18)
        Me.Time4_lbl.TabIndex = 0
        Me.Time4_lbl.Text = "    "
        '
        'Time5_lbl
        '
        Me.Time5_lbl.AutoSize = True
        Me.Time5_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time5_lbl.ForeColor = System.Drawing.Color.White
        Me.Time5_lbl.Location = New System.Drawing.Point(209, 176)
        Me.Time5_lbl.Name = "Time5_lbl"
        Me.Time5_lbl.Size = New System.Drawing.Size(44, 18)
        Me.Time5_lbl.TabIndex = 0
        Me.Time5_lbl.Text = "    "
        '
        'Item5_lbl
        '
        Me.Item5_lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Item5_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item5_lbl.ForeColor = System.Drawing.Color.White
        Me.Item5_lbl.Location = New System.Drawing.Point(3, 177)
        Me.Item5_lbl.Name = "Item5_lbl"
        Me.Item5_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item5_lbl.TabIndex = 0
        Me.Item5_lbl.Text = "                          "
        Me.Item5_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NowTimer_lbl
        '
        Me.NowTimer_lbl.Font = New System.Drawing.Font("휴먼모음T", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.NowTimer_lbl.ForeColor = System.Drawing.Color.Lime
        Me.NowTimer_lbl.Location = New System.Drawing.Point(28, 2)
        Me.NowTimer_lbl.Name = "NowTimer_lbl"
        Me.NowTimer_lbl.Size = New System.Drawing.Size(200, 22)
        Me.NowTimer_lbl.TabIndex = 0
        Me.NowTimer_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ItemQ_lbl
        '
        Me.ItemQ_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ItemQ_lbl.ForeColor = System.Drawing.Color.White
        Me.ItemQ_lbl.Location = New System.Drawing.Point(3, 32)
        Me.ItemQ_lbl.Name = "ItemQ_lbl"
        Me.ItemQ_lbl.Size = New System.Drawing.Size(200, 15)
        Me.ItemQ_lbl.TabIndex = 0
        Me.ItemQ_lbl.Text = "                          "
        Me.ItemQ_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimeQ_lbl
        '
        Me.TimeQ_lbl.AutoSize = True
        Me.TimeQ_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TimeQ_lbl.ForeColor = System.Drawing.Color.White
        Me.TimeQ_lbl.Location = New System.Drawing.Point(209, 31)
        Me.TimeQ_lbl.Name = "TimeQ_lbl"
        Me.TimeQ_lbl.Size = New System.Drawing.Size(44, 18)
        Me.TimeQ_lbl.TabIndex = 0
        Me.TimeQ_lbl.Text = "    "
        '
        'Item6_lbl
        '
        Me.Item6_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item6_lbl.ForeColor = System.Drawing.Color.White
        Me.Item6_lbl.Location = New System.Drawing.Point(3, 206)
        Me.Item6_lbl.Name = "Item6_lbl"
        Me.Item6_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item6_lbl.TabIndex = 0
        Me.Item6_lbl.Text = "                          "
        Me.Item6_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Item7_lbl
        '
        Me.Item7_lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Item7_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item7_lbl.ForeColor = System.Drawing.Color.White
        Me.Item7_lbl.Location = New System.Drawing.Point(3, 235)
        Me.Item7_lbl.Name = "Item7_lbl"
        Me.Item7_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item7_lbl.TabIndex = 0
        Me.Item7_lbl.Text = "                          "
        Me.Item7_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Time6_lbl
        '
        Me.Time6_lbl.AutoSize = True
        Me.Time6_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time6_lbl.ForeColor = System.Drawing.Color.White
        Me.Time6_lbl.Location = New System.Drawing.Point(209, 205)
        Me.Time6_lbl.Name = "Time6_lbl"
        Me.Time6_lbl.Size = New System.Drawing.Size(44, 18)
        Me.Time6_lbl.TabIndex = 0
        Me.Time6_lbl.Text = "    "
        '
        'Time7_lbl
        '
        Me.Time7_lbl.AutoSize = True
        Me.Time7_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time7_lbl.ForeColor = System.Drawing.Color.White
        Me.Time7_lbl.Location = New System.Drawing.Point(209, 234)
        Me.Time7_lbl.Name = "Time7_lbl"
        Me.Time7_lbl.Size = New System.Drawing.Size(44, 18)
        Me.Time7_lbl.TabIndex = 0
        Me.Time7_lbl.Text = "    "
        '
        'Form2
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(255, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.Time7_lbl)
        Me.Controls.Add(Me.Time5_lbl)
        Me.Controls.Add(Me.Time6_lbl)
        Me.Controls.Add(Me.Time4_lbl)
        Me.Controls.Add(Me.Item7_lbl)
        Me.Controls.Add(Me.Time3_lbl)
        Me.Controls.Add(Me.Item5_lbl)
        Me.Controls.Add(Me.Item6_lbl)
        Me.Controls.Add(Me.Time2_lbl)
        Me.Controls.Add(Me.Item4_lbl)
        Me.Controls.Add(Me.TimeQ_lbl)
        Me.Controls.Add(Me.Time1_lbl)
        Me.Controls.Add(Me.Item3_lbl)
        Me.Controls.Add(Me.Item2_lbl)
        Me.Controls.Add(Me.NowTimer_lbl)
        Me.Controls.Add(Me.ItemQ_lbl)
        Me.Controls.Add(Me.Item1_lbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "비글 오버레이 타이머"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.SystemColors.ActiveCaptionText
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Item1_lbl As Label
    Friend WithEvents Time1_lbl As Label
    Friend WithEvents Item2_lbl As Label
    Friend WithEvents Item3_lbl As Label
    Friend WithEvents Time2_lbl As Label
    Friend WithEvents Item4_lbl As Label
    Friend WithEvents Time3_lbl As Label
    Friend WithEvents Time4_lbl As Label
    Friend WithEvents Time5_lbl As Label
    Friend WithEvents Item5_lbl As Label
    Friend WithEvents NowTimer_lbl As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ItemQ_lbl As Label
    Friend WithEvents TimeQ_lbl As Label
    Friend WithEvents Item6_lbl As Label
    Friend WithEvents Item7_lbl As Label
    Friend WithEvents Time6_lbl As Label
    Friend WithEvents Time7_lbl As Label
End Class
