<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
    '코드 편집기에서는 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Time5_lbl = New System.Windows.Forms.Label()
        Me.Time4_lbl = New System.Windows.Forms.Label()
        Me.Time3_lbl = New System.Windows.Forms.Label()
        Me.Item5_lbl = New System.Windows.Forms.Label()
        Me.Time2_lbl = New System.Windows.Forms.Label()
        Me.Item4_lbl = New System.Windows.Forms.Label()
        Me.Time1_lbl = New System.Windows.Forms.Label()
        Me.Item3_lbl = New System.Windows.Forms.Label()
        Me.Item2_lbl = New System.Windows.Forms.Label()
        Me.NowTimer_lbl = New System.Windows.Forms.Label()
        Me.Item1_lbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Time5_lbl
        '
        Me.Time5_lbl.AutoSize = True
        Me.Time5_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time5_lbl.ForeColor = System.Drawing.Color.White
        Me.Time5_lbl.Location = New System.Drawing.Point(208, 179)
        Me.Time5_lbl.Name = "Time5_lbl"
        Me.Time5_lbl.Size = New System.Drawing.Size(48, 18)
        Me.Time5_lbl.TabIndex = 1
        Me.Time5_lbl.Text = "08:33"
        '
        'Time4_lbl
        '
        Me.Time4_lbl.AutoSize = True
        Me.Time4_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time4_lbl.ForeColor = System.Drawing.Color.White
        Me.Time4_lbl.Location = New System.Drawing.Point(208, 150)
        Me.Time4_lbl.Name = "Time4_lbl"
        Me.Time4_lbl.Size = New System.Drawing.Size(48, 18)
        Me.Time4_lbl.TabIndex = 2
        Me.Time4_lbl.Text = "07:53"
        '
        'Time3_lbl
        '
        Me.Time3_lbl.AutoSize = True
        Me.Time3_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time3_lbl.ForeColor = System.Drawing.Color.White
        Me.Time3_lbl.Location = New System.Drawing.Point(208, 121)
        Me.Time3_lbl.Name = "Time3_lbl"
        Me.Time3_lbl.Size = New System.Drawing.Size(48, 18)
        Me.Time3_lbl.TabIndex = 3
        Me.Time3_lbl.Text = "05:03"
        '
        'Item5_lbl
        '
        Me.Item5_lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Item5_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item5_lbl.ForeColor = System.Drawing.Color.White
        Me.Item5_lbl.Location = New System.Drawing.Point(2, 180)
        Me.Item5_lbl.Name = "Item5_lbl"
        Me.Item5_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item5_lbl.TabIndex = 4
        Me.Item5_lbl.Text = "고 초승달 반지"
        Me.Item5_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Time2_lbl
        '
        Me.Time2_lbl.AutoSize = True
        Me.Time2_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time2_lbl.ForeColor = System.Drawing.Color.White
        Me.Time2_lbl.Location = New System.Drawing.Point(208, 92)
        Me.Time2_lbl.Name = "Time2_lbl"
        Me.Time2_lbl.Size = New System.Drawing.Size(48, 18)
        Me.Time2_lbl.TabIndex = 5
        Me.Time2_lbl.Text = "10:01"
        '
        'Item4_lbl
        '
        Me.Item4_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item4_lbl.ForeColor = System.Drawing.Color.White
        Me.Item4_lbl.Location = New System.Drawing.Point(2, 151)
        Me.Item4_lbl.Name = "Item4_lbl"
        Me.Item4_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item4_lbl.TabIndex = 6
        Me.Item4_lbl.Text = "유 세랍 목걸이"
        Me.Item4_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Time1_lbl
        '
        Me.Time1_lbl.AutoSize = True
        Me.Time1_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Time1_lbl.ForeColor = System.Drawing.Color.White
        Me.Time1_lbl.Location = New System.Drawing.Point(208, 63)
        Me.Time1_lbl.Name = "Time1_lbl"
        Me.Time1_lbl.Size = New System.Drawing.Size(48, 18)
        Me.Time1_lbl.TabIndex = 7
        Me.Time1_lbl.Text = "12:22"
        '
        'Item3_lbl
        '
        Me.Item3_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item3_lbl.ForeColor = System.Drawing.Color.White
        Me.Item3_lbl.Location = New System.Drawing.Point(2, 122)
        Me.Item3_lbl.Name = "Item3_lbl"
        Me.Item3_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item3_lbl.TabIndex = 8
        Me.Item3_lbl.Text = "고 오우거반지"
        Me.Item3_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Item2_lbl
        '
        Me.Item2_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item2_lbl.ForeColor = System.Drawing.Color.White
        Me.Item2_lbl.Location = New System.Drawing.Point(2, 93)
        Me.Item2_lbl.Name = "Item2_lbl"
        Me.Item2_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item2_lbl.TabIndex = 9
        Me.Item2_lbl.Text = "유 단델 베디안트"
        Me.Item2_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NowTimer_lbl
        '
        Me.NowTimer_lbl.Font = New System.Drawing.Font("휴먼모음T", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.NowTimer_lbl.ForeColor = System.Drawing.Color.Red
        Me.NowTimer_lbl.Location = New System.Drawing.Point(27, 5)
        Me.NowTimer_lbl.Name = "NowTimer_lbl"
        Me.NowTimer_lbl.Size = New System.Drawing.Size(200, 22)
        Me.NowTimer_lbl.TabIndex = 10
        Me.NowTimer_lbl.Text = "현재시각 12:34:56"
        Me.NowTimer_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Item1_lbl
        '
        Me.Item1_lbl.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item1_lbl.ForeColor = System.Drawing.Color.White
        Me.Item1_lbl.Location = New System.Drawing.Point(2, 64)
        Me.Item1_lbl.Name = "Item1_lbl"
        Me.Item1_lbl.Size = New System.Drawing.Size(200, 15)
        Me.Item1_lbl.TabIndex = 11
        Me.Item1_lbl.Text = "고 툰귀"
        Me.Item1_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 15)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "퀵 타이머"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(208, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "03:48"
        '
        'Label2
        '
        Me.Label2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label2.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lime
        Me.Label2.Location = New System.Drawing.Point(2, 275)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(254, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "위치 설정 적용 - Enter"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(208, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "02:12"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(208, 237)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 18)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "01:44"
        '
        'Label6
        '
        Me.Label6.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label6.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(2, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 15)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "유 붉산귀"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label7.Font = New System.Drawing.Font("휴먼모음T", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(2, 238)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "유 누베 단검"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(255, 309)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Time5_lbl)
        Me.Controls.Add(Me.Time4_lbl)
        Me.Controls.Add(Me.Time3_lbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Item5_lbl)
        Me.Controls.Add(Me.Time2_lbl)
        Me.Controls.Add(Me.Item4_lbl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Time1_lbl)
        Me.Controls.Add(Me.Item3_lbl)
        Me.Controls.Add(Me.Item2_lbl)
        Me.Controls.Add(Me.NowTimer_lbl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Item1_lbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.Text = "오버레이 위치변경"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.SystemColors.ActiveCaptionText
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Time5_lbl As Label
    Friend WithEvents Time4_lbl As Label
    Friend WithEvents Time3_lbl As Label
    Friend WithEvents Item5_lbl As Label
    Friend WithEvents Time2_lbl As Label
    Friend WithEvents Item4_lbl As Label
    Friend WithEvents Time1_lbl As Label
    Friend WithEvents Item3_lbl As Label
    Friend WithEvents Item2_lbl As Label
    Friend WithEvents NowTimer_lbl As Label
    Friend WithEvents Item1_lbl As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
End Class
