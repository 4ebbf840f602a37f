Partial Class Form1
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Item1_txt = New System.Windows.Forms.TextBox()
        Me.Item1_lbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Apply1_btn = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Refresh1_btn = New System.Windows.Forms.Button()
        Me.Item2_txt = New System.Windows.Forms.TextBox()
        Me.Item2_lbl = New System.Windows.Forms.Label()
        Me.Apply2_btn = New System.Windows.Forms.Button()
        Me.Refresh2_btn = New System.Windows.Forms.Button()
        Me.Item3_txt = New System.Windows.Forms.TextBox()
        Me.Item3_lbl = New System.Windows.Forms.Label()
        Me.Apply3_btn = New System.Windows.Forms.Button()
        Me.Refresh3_btn = New System.Windows.Forms.Button()
        Me.Item4_txt = New System.Windows.Forms.TextBox()
        Me.Item4_lbl = New System.Windows.Forms.Label()
        Me.Apply4_btn = New System.Windows.Forms.Button()
        Me.Refresh4_btn = New System.Windows.Forms.Button()
        Me.Item5_txt = New System.Windows.Forms.TextBox()
        Me.Item5_lbl = New System.Windows.Forms.Label()
        Me.Apply5_btn = New System.Windows.Forms.Button()
        Me.Refresh5_btn = New System.Windows.Forms.Button()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AllDel_btn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Overlay_chk = New System.Windows.Forms.CheckBox()
        Me.Horse1_btn = New System.Windows.Forms.Button()
        Me.Horse2_btn = New System.Windows.Forms.Button()
        Me.Horse3_btn = New System.Windows.Forms.Button()
        Me.Horse4_btn = New System.Windows.Forms.Button()
        Me.Horse5_btn = New System.Windows.Forms.Button()
        Me.BAdv_btn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Sr_btn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Adv_lbl = New System.Windows.Forms.Label()
        Me.Sr_lbl = New System.Windows.Forms.Label()
        Me.adv_timer = New System.Windows.Forms.Timer(Me.components)
        Me.sr_timer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LoyalTrade = New System.Windows.Forms.Timer(Me.components)
        Me.LoyalTrade_chk = New System.Windows.Forms.CheckBox()
        Me.Maid_btn = New System.Windows.Forms.Button()
        Me.Quick_btn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Maid_lbl = New System.Windows.Forms.Label()
        Me.Quick_lbl = New System.Windows.Forms.Label()
        Me.Maid_timer = New System.Windows.Forms.Timer(Me.components)
        Me.Quicktime_lbl = New System.Windows.Forms.Label()
        Me.TimerQ = New System.Windows.Forms.Timer(Me.components)
        Me.Is24h_chk = New System.Windows.Forms.CheckBox()
        Me.Item6_txt = New System.Windows.Forms.TextBox()
        Me.Item6_lbl = New System.Windows.Forms.Label()
        Me.Apply6_btn = New System.Windows.Forms.Button()
        Me.Refresh6_btn = New System.Windows.Forms.Button()
        Me.Horse6_btn = New System.Windows.Forms.Button()
        Me.Item7_txt = New System.Windows.Forms.TextBox()
        Me.Item7_lbl = New System.Windows.Forms.Label()
        Me.Apply7_btn = New System.Windows.Forms.Button()
        Me.Refresh7_btn = New System.Windows.Forms.Button()
        Me.Horse7_btn = New System.Windows.Forms.Button()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Stop1_btn = New System.Windows.Forms.Button()
        Me.Stop2_btn = New System.Windows.Forms.Button()
        Me.Stop3_btn = New System.Windows.Forms.Button()
        Me.Stop4_btn = New System.Windows.Forms.Button()
        Me.Stop5_btn = New System.Windows.Forms.Button()
        Me.Stop6_btn = New System.Windows.Forms.Button()
        Me.Stop7_btn = New System.Windows.Forms.Button()
        Me.Custom1_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.Custom2_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.MrPha_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.MrPha_chk = New System.Windows.Forms.CheckBox()
        Me.Custom1_btn = New System.Windows.Forms.Button()
        Me.Custom2_btn = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Custom1_lbl = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Custom2_lbl = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckLive = New System.Windows.Forms.Timer(Me.components)
        Me.OnAir_btn = New System.Windows.Forms.Button()
        Me.OnAir_Pic = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OnAir_Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Item1_txt
        '
        Me.Item1_txt.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Item1_txt.Location = New System.Drawing.Point(22, 199)
        Me.Item1_txt.Name = "Item1_txt"
        Me.Item1_txt.Size = New System.Drawing.Size(134, 21)
        Me.Item1_txt.TabIndex = 0
        '
        'Item1_lbl
        '
        Me.Item1_lbl.AutoSize = True
        Me.Item1_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item1_lbl.ForeColor = System.Drawing.Color.Black
        Me.Item1_lbl.Location = New System.Drawing.Point(178, 203)
        Me.Item1_lbl.Name = "Item1_lbl"
        Me.Item1_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Item1_lbl.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Apply1_btn
        '
        Me.Apply1_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Apply1_btn.Location = New System.Drawing.Point(228, 196)
        Me.Apply1_btn.Name = "Apply1_btn"
        Me.Apply1_btn.Size = New System.Drawing.Size(64, 27)
        Me.Apply1_btn.TabIndex = 2
        Me.Apply1_btn.TabStop = False
        Me.Apply1_btn.Text = "등록"
        Me.Apply1_btn.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Refresh1_btn
        '
        Me.Refresh1_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Refresh1_btn.Location = New System.Drawing.Point(400, 196)
        Me.Refresh1_btn.Name = "Refresh1_btn"
        Me.Refresh1_btn.Size = New System.Drawing.Size(64, 27)
        Me.Refresh1_btn.TabIndex = 2
        Me.Refresh1_btn.TabStop = False
        Me.Refresh1_btn.Text = "초기화"
        Me.Refresh1_btn.UseVisualStyleBackColor = True
        '
        'Item2_txt
        '
        Me.Item2_txt.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Item2_txt.Location = New System.Drawing.Point(22, 245)
        Me.Item2_txt.Name = "Item2_txt"
        Me.Item2_txt.Size = New System.Drawing.Size(134, 21)
        Me.Item2_txt.TabIndex = 1
        '
        'Item2_lbl
        '
        Me.Item2_lbl.AutoSize = True
        Me.Item2_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item2_lbl.ForeColor = System.Drawing.Color.Black
        Me.Item2_lbl.Location = New System.Drawing.Point(178, 249)
        Me.Item2_lbl.Name = "Item2_lbl"
        Me.Item2_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Item2_lbl.TabIndex = 1
        '
        'Apply2_btn
        '
        Me.Apply2_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Apply2_btn.Location = New System.Drawing.Point(228, 242)
        Me.Apply2_btn.Name = "Apply2_btn"
        Me.Apply2_btn.Size = New System.Drawing.Size(64, 27)
        Me.Apply2_btn.TabIndex = 2
        Me.Apply2_btn.TabStop = False
        Me.Apply2_btn.Text = "등록"
        Me.Apply2_btn.UseVisualStyleBackColor = True
        '
        'Refresh2_btn
        '
        Me.Refresh2_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Refresh2_btn.Location = New System.Drawing.Point(400, 242)
        Me.Refresh2_btn.Name = "Refresh2_btn"
        Me.Refresh2_btn.Size = New System.Drawing.Size(64, 27)
        Me.Refresh2_btn.TabIndex = 2
        Me.Refresh2_btn.TabStop = False
        Me.Refresh2_btn.Text = "초기화"
        Me.Refresh2_btn.UseVisualStyleBackColor = True
        '
        'Item3_txt
        '
        Me.Item3_txt.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Item3_txt.Location = New System.Drawing.Point(22, 290)
        Me.Item3_txt.Name = "Item3_txt"
        Me.Item3_txt.Size = New System.Drawing.Size(134, 21)
        Me.Item3_txt.TabIndex = 2
        '
        'Item3_lbl
        '
        Me.Item3_lbl.AutoSize = True
        Me.Item3_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item3_lbl.ForeColor = System.Drawing.Color.Black
        Me.Item3_lbl.Location = New System.Drawing.Point(178, 294)
        Me.Item3_lbl.Name = "Item3_lbl"
        Me.Item3_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Item3_lbl.TabIndex = 1
        '
        'Apply3_btn
        '
        Me.Apply3_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Apply3_btn.Location = New System.Drawing.Point(228, 287)
        Me.Apply3_btn.Name = "Apply3_btn"
        Me.Apply3_btn.Size = New System.Drawing.Size(64, 27)
        Me.Apply3_btn.TabIndex = 2
        Me.Apply3_btn.TabStop = False
        Me.Apply3_btn.Text = "등록"
        Me.Apply3_btn.UseVisualStyleBackColor = True
        '
        'Refresh3_btn
        '
        Me.Refresh3_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Refresh3_btn.Location = New System.Drawing.Point(400, 287)
        Me.Refresh3_btn.Name = "Refresh3_btn"
        Me.Refresh3_btn.Size = New System.Drawing.Size(64, 27)
        Me.Refresh3_btn.TabIndex = 2
        Me.Refresh3_btn.TabStop = False
        Me.Refresh3_btn.Text = "초기화"
        Me.Refresh3_btn.UseVisualStyleBackColor = True
        '
        'Item4_txt
        '
        Me.Item4_txt.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Item4_txt.Location = New System.Drawing.Point(22, 334)
        Me.Item4_txt.Name = "Item4_txt"
        Me.Item4_txt.Size = New System.Drawing.Size(134, 21)
        Me.Item4_txt.TabIndex = 3
        '
        'Item4_lbl
        '
        Me.Item4_lbl.AutoSize = True
        Me.Item4_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item4_lbl.ForeColor = System.Drawing.Color.Black
        Me.Item4_lbl.Location = New System.Drawing.Point(178, 338)
        Me.Item4_lbl.Name = "Item4_lbl"
        Me.Item4_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Item4_lbl.TabIndex = 1
        '
        'Apply4_btn
        '
        Me.Apply4_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Apply4_btn.Location = New System.Drawing.Point(228, 331)
        Me.Apply4_btn.Name = "Apply4_btn"
        Me.Apply4_btn.Size = New System.Drawing.Size(64, 27)
        Me.Apply4_btn.TabIndex = 2
        Me.Apply4_btn.TabStop = False
        Me.Apply4_btn.Text = "등록"
        Me.Apply4_btn.UseVisualStyleBackColor = True
        '
        'Refresh4_btn
        '
        Me.Refresh4_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Refresh4_btn.Location = New System.Drawing.Point(400, 331)
        Me.Refresh4_btn.Name = "Refresh4_btn"
        Me.Refresh4_btn.Size = New System.Drawing.Size(64, 27)
        Me.Refresh4_btn.TabIndex = 2
        Me.Refresh4_btn.TabStop = False
        Me.Refresh4_btn.Text = "초기화"
        Me.Refresh4_btn.UseVisualStyleBackColor = True
        '
        'Item5_txt
        '
        Me.Item5_txt.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Item5_txt.Location = New System.Drawing.Point(22, 380)
        Me.Item5_txt.Name = "Item5_txt"
        Me.Item5_txt.Size = New System.Drawing.Size(134, 21)
        Me.Item5_txt.TabIndex = 4
        '
        'Item5_lbl
        '
        Me.Item5_lbl.AutoSize = True
        Me.Item5_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item5_lbl.ForeColor = System.Drawing.Color.Black
        Me.Item5_lbl.Location = New System.Drawing.Point(178, 384)
        Me.Item5_lbl.Name = "Item5_lbl"
        Me.Item5_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Item5_lbl.TabIndex = 1
        '
        'Apply5_btn
        '
        Me.Apply5_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Apply5_btn.Location = New System.Drawing.Point(228, 377)
        Me.Apply5_btn.Name = "Apply5_btn"
        Me.Apply5_btn.Size = New System.Drawing.Size(64, 27)
        Me.Apply5_btn.TabIndex = 2
        Me.Apply5_btn.TabStop = False
        Me.Apply5_btn.Text = "등록"
        Me.Apply5_btn.UseVisualStyleBackColor = True
        '
        'Refresh5_btn
        '
        Me.Refresh5_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Refresh5_btn.Location = New System.Drawing.Point(400, 377)
        Me.Refresh5_btn.Name = "Refresh5_btn"
        Me.Refresh5_btn.Size = New System.Drawing.Size(64, 27)
        Me.Refresh5_btn.TabIndex = 2
        Me.Refresh5_btn.TabStop = False
        Me.Refresh5_btn.Text = "초기화"
        Me.Refresh5_btn.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(53, 544)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(298, 593)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 39)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "제작 - <트위치> 예시_" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://twitch.tv/examplestreamer"
        '
        'AllDel_btn
        '
        Me.AllDel_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AllDel_btn.Location = New System.Drawing.Point(40, 507)
        Me.AllDel_btn.Name = "AllDel_btn"
        Me.AllDel_btn.Size = New System.Drawing.Size(90, 27)
        Me.AllDel_btn.TabIndex = 7
        Me.AllDel_btn.TabStop = False
        Me.AllDel_btn.Text = "전체 초기화"
        Me.AllDel_btn.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(469, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 35)
        Me.Button1.TabIndex = 8
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Overlay_chk
        '
        Me.Overlay_chk.AutoSize = True
        Me.Overlay_chk.Location = New System.Drawing.Point(181, 136)
        Me.Overlay_chk.Name = "Overlay_chk"
        Me.Overlay_chk.Size = New System.Drawing.Size(152, 16)
        Me.Overlay_chk.TabIndex = 9
        Me.Overlay_chk.TabStop = False
        Me.Overlay_chk.Text = "오버레이 타이머 보이기"
        Me.Overlay_chk.UseVisualStyleBackColor = True
        '
        'Horse1_btn
        '
        Me.Horse1_btn.BackgroundImage = CType(resources.GetObject("Horse1_btn.BackgroundImage"), System.Drawing.Image)
        Me.Horse1_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Horse1_btn.Location = New System.Drawing.Point(368, 196)
        Me.Horse1_btn.Name = "Horse1_btn"
        Me.Horse1_btn.Size = New System.Drawing.Size(27, 27)
        Me.Horse1_btn.TabIndex = 10
        Me.Horse1_btn.TabStop = False
        Me.Horse1_btn.UseVisualStyleBackColor = True
        '
        'Horse2_btn
        '
        Me.Horse2_btn.BackgroundImage = CType(resources.GetObject("Horse2_btn.BackgroundImage"), System.Drawing.Image)
        Me.Horse2_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Horse2_btn.Location = New System.Drawing.Point(368, 242)
        Me.Horse2_btn.Name = "Horse2_btn"
        Me.Horse2_btn.Size = New System.Drawing.Size(27, 27)
        Me.Horse2_btn.TabIndex = 10
        Me.Horse2_btn.TabStop = False
        Me.Horse2_btn.UseVisualStyleBackColor = True
        '
        'Horse3_btn
        '
        Me.Horse3_btn.BackgroundImage = CType(resources.GetObject("Horse3_btn.BackgroundImage"), System.Drawing.Image)
        Me.Horse3_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Horse3_btn.Location = New System.Drawing.Point(368, 287)
        Me.Horse3_btn.Name = "Horse3_btn"
        Me.Horse3_btn.Size = New System.Drawing.Size(27, 27)
        Me.Horse3_btn.TabIndex = 10
        Me.Horse3_btn.TabStop = False
        Me.Horse3_btn.UseVisualStyleBackColor = True
        '
        'Horse4_btn
        '
        Me.Horse4_btn.BackgroundImage = CType(resources.GetObject("Horse4_btn.BackgroundImage"), System.Drawing.Image)
        Me.Horse4_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Horse4_btn.Location = New System.Drawing.Point(368, 331)
        Me.Horse4_btn.Name = "Horse4_btn"
        Me.Horse4_btn.Size = New System.Drawing.Size(27, 27)
        Me.Horse4_btn.TabIndex = 10
        Me.Horse4_btn.TabStop = False
        Me.Horse4_btn.UseVisualStyleBackColor = True
        '
        'Horse5_btn
        '
        Me.Horse5_btn.BackgroundImage = CType(resources.GetObject("Horse5_btn.BackgroundImage"), System.Drawing.Image)
        Me.Horse5_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Horse5_btn.Location = New System.Drawing.Point(368, 377)
        Me.Horse5_btn.Name = "Horse5_btn"
        Me.Horse5_btn.Size = New System.Drawing.Size(27, 27)
        Me.Horse5_btn.TabIndex = 10
        Me.Horse5_btn.TabStop = False
        Me.Horse5_btn.UseVisualStyleBackColor = True
        '
        'BAdv_btn
        '
        Me.BAdv_btn.BackgroundImage = CType(resources.GetObject("BAdv_btn.BackgroundImage"), System.Drawing.Image)
        Me.BAdv_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BAdv_btn.Location = New System.Drawing.Point(101, 9)
        Me.BAdv_btn.Name = "BAdv_btn"
        Me.BAdv_btn.Size = New System.Drawing.Size(50, 50)
        Me.BAdv_btn.TabIndex = 11
        Me.BAdv_btn.TabStop = False
        Me.BAdv_btn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "흑정령 모험"
        '
        'Sr_btn
        '
        Me.Sr_btn.BackgroundImage = CType(resources.GetObject("Sr_btn.BackgroundImage"), System.Drawing.Image)
        Me.Sr_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Sr_btn.Location = New System.Drawing.Point(259, 9)
        Me.Sr_btn.Name = "Sr_btn"
        Me.Sr_btn.Size = New System.Drawing.Size(50, 50)
        Me.Sr_btn.TabIndex = 11
        Me.Sr_btn.TabStop = False
        Me.Sr_btn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(191, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "서버 이동"
        '
        'Adv_lbl
        '
        Me.Adv_lbl.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Adv_lbl.ForeColor = System.Drawing.Color.Blue
        Me.Adv_lbl.Location = New System.Drawing.Point(38, 41)
        Me.Adv_lbl.Name = "Adv_lbl"
        Me.Adv_lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Adv_lbl.Size = New System.Drawing.Size(57, 12)
        Me.Adv_lbl.TabIndex = 12
        Me.Adv_lbl.Text = "활성화"
        Me.Adv_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Adv_lbl.Visible = False
        '
        'Sr_lbl
        '
        Me.Sr_lbl.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Sr_lbl.ForeColor = System.Drawing.Color.Blue
        Me.Sr_lbl.Location = New System.Drawing.Point(196, 41)
        Me.Sr_lbl.Name = "Sr_lbl"
        Me.Sr_lbl.Size = New System.Drawing.Size(57, 12)
        Me.Sr_lbl.TabIndex = 12
        Me.Sr_lbl.Text = "활성화"
        Me.Sr_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Sr_lbl.Visible = False
        '
        'adv_timer
        '
        Me.adv_timer.Interval = 3600000
        '
        'sr_timer
        '
        Me.sr_timer.Interval = 900000
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(52, 544)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(61, 60)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'LoyalTrade
        '
        Me.LoyalTrade.Enabled = True
        Me.LoyalTrade.Interval = 1000
        '
        'LoyalTrade_chk
        '
        Me.LoyalTrade_chk.AutoSize = True
        Me.LoyalTrade_chk.Location = New System.Drawing.Point(23, 136)
        Me.LoyalTrade_chk.Name = "LoyalTrade_chk"
        Me.LoyalTrade_chk.Size = New System.Drawing.Size(144, 16)
        Me.LoyalTrade_chk.TabIndex = 9
        Me.LoyalTrade_chk.TabStop = False
        Me.LoyalTrade_chk.Text = "황실 납품 알림 보이기"
        Me.LoyalTrade_chk.UseVisualStyleBackColor = True
        '
        'Maid_btn
        '
        Me.Maid_btn.Image = CType(resources.GetObject("Maid_btn.Image"), System.Drawing.Image)
        Me.Maid_btn.Location = New System.Drawing.Point(102, 67)
        Me.Maid_btn.Name = "Maid_btn"
        Me.Maid_btn.Size = New System.Drawing.Size(50, 50)
        Me.Maid_btn.TabIndex = 13
        Me.Maid_btn.TabStop = False
        Me.Maid_btn.UseVisualStyleBackColor = True
        '
        'Quick_btn
        '
        Me.Quick_btn.Image = CType(resources.GetObject("Quick_btn.Image"), System.Drawing.Image)
        Me.Quick_btn.Location = New System.Drawing.Point(259, 67)
        Me.Quick_btn.Name = "Quick_btn"
        Me.Quick_btn.Size = New System.Drawing.Size(50, 50)
        Me.Quick_btn.TabIndex = 14
        Me.Quick_btn.TabStop = False
        Me.Quick_btn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(51, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "메이드"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(191, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "퀵 타이머"
        '
        'Maid_lbl
        '
        Me.Maid_lbl.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Maid_lbl.ForeColor = System.Drawing.Color.Blue
        Me.Maid_lbl.Location = New System.Drawing.Point(38, 99)
        Me.Maid_lbl.Name = "Maid_lbl"
        Me.Maid_lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Maid_lbl.Size = New System.Drawing.Size(57, 12)
        Me.Maid_lbl.TabIndex = 12
        Me.Maid_lbl.Text = "활성화"
        Me.Maid_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Maid_lbl.Visible = False
        '
        'Quick_lbl
        '
        Me.Quick_lbl.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Quick_lbl.ForeColor = System.Drawing.Color.Blue
        Me.Quick_lbl.Location = New System.Drawing.Point(196, 99)
        Me.Quick_lbl.Name = "Quick_lbl"
        Me.Quick_lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Quick_lbl.Size = New System.Drawing.Size(57, 12)
        Me.Quick_lbl.TabIndex = 12
        Me.Quick_lbl.Text = "활성화"
        Me.Quick_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Quick_lbl.Visible = False
        '
        'Maid_timer
        '
        Me.Maid_timer.Interval = 1200000
        '
        'Quicktime_lbl
        '
        Me.Quicktime_lbl.AutoSize = True
        Me.Quicktime_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Quicktime_lbl.ForeColor = System.Drawing.Color.Black
        Me.Quicktime_lbl.Location = New System.Drawing.Point(309, 99)
        Me.Quicktime_lbl.Name = "Quicktime_lbl"
        Me.Quicktime_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Quicktime_lbl.TabIndex = 1
        '
        'TimerQ
        '
        Me.TimerQ.Interval = 1000
        '
        'Is24h_chk
        '
        Me.Is24h_chk.AutoSize = True
        Me.Is24h_chk.Location = New System.Drawing.Point(181, 163)
        Me.Is24h_chk.Name = "Is24h_chk"
        Me.Is24h_chk.Size = New System.Drawing.Size(116, 16)
        Me.Is24h_chk.TabIndex = 17
        Me.Is24h_chk.TabStop = False
        Me.Is24h_chk.Text = "24시간 형태 시각"
        Me.Is24h_chk.UseVisualStyleBackColor = True
        '
        'Item6_txt
        '
        Me.Item6_txt.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Item6_txt.Location = New System.Drawing.Point(22, 423)
        Me.Item6_txt.Name = "Item6_txt"
        Me.Item6_txt.Size = New System.Drawing.Size(134, 21)
        Me.Item6_txt.TabIndex = 5
        '
        'Item6_lbl
        '
        Me.Item6_lbl.AutoSize = True
        Me.Item6_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item6_lbl.ForeColor = System.Drawing.Color.Black
        Me.Item6_lbl.Location = New System.Drawing.Point(178, 427)
        Me.Item6_lbl.Name = "Item6_lbl"
        Me.Item6_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Item6_lbl.TabIndex = 1
        '
        'Apply6_btn
        '
        Me.Apply6_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Apply6_btn.Location = New System.Drawing.Point(228, 420)
        Me.Apply6_btn.Name = "Apply6_btn"
        Me.Apply6_btn.Size = New System.Drawing.Size(64, 27)
        Me.Apply6_btn.TabIndex = 2
        Me.Apply6_btn.TabStop = False
        Me.Apply6_btn.Text = "등록"
        Me.Apply6_btn.UseVisualStyleBackColor = True
        '
        'Refresh6_btn
        '
        Me.Refresh6_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Refresh6_btn.Location = New System.Drawing.Point(400, 420)
        Me.Refresh6_btn.Name = "Refresh6_btn"
        Me.Refresh6_btn.Size = New System.Drawing.Size(64, 27)
        Me.Refresh6_btn.TabIndex = 2
        Me.Refresh6_btn.TabStop = False
        Me.Refresh6_btn.Text = "초기화"
        Me.Refresh6_btn.UseVisualStyleBackColor = True
        '
        'Horse6_btn
        '
        Me.Horse6_btn.BackgroundImage = CType(resources.GetObject("Horse6_btn.BackgroundImage"), System.Drawing.Image)
        Me.Horse6_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Horse6_btn.Location = New System.Drawing.Point(368, 420)
        Me.Horse6_btn.Name = "Horse6_btn"
        Me.Horse6_btn.Size = New System.Drawing.Size(27, 27)
        Me.Horse6_btn.TabIndex = 10
        Me.Horse6_btn.TabStop = False
        Me.Horse6_btn.UseVisualStyleBackColor = True
        '
        'Item7_txt
        '
        Me.Item7_txt.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Item7_txt.Location = New System.Drawing.Point(22, 470)
        Me.Item7_txt.Name = "Item7_txt"
        Me.Item7_txt.Size = New System.Drawing.Size(134, 21)
        Me.Item7_txt.TabIndex = 6
        '
        'Item7_lbl
        '
        Me.Item7_lbl.AutoSize = True
        Me.Item7_lbl.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Item7_lbl.ForeColor = System.Drawing.Color.Black
        Me.Item7_lbl.Location = New System.Drawing.Point(178, 474)
        Me.Item7_lbl.Name = "Item7_lbl"
        Me.Item7_lbl.Size = New System.Drawing.Size(0, 13)
        Me.Item7_lbl.TabIndex = 1
        '
        'Apply7_btn
        '
        Me.Apply7_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Apply7_btn.Location = New System.Drawing.Point(228, 467)
        Me.Apply7_btn.Name = "Apply7_btn"
        Me.Apply7_btn.Size = New System.Drawing.Size(64, 27)
        Me.Apply7_btn.TabIndex = 2
        Me.Apply7_btn.TabStop = False
        Me.Apply7_btn.Text = "등록"
        Me.Apply7_btn.UseVisualStyleBackColor = True
        '
        'Refresh7_btn
        '
        Me.Refresh7_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Refresh7_btn.Location = New System.Drawing.Point(400, 467)
        Me.Refresh7_btn.Name = "Refresh7_btn"
        Me.Refresh7_btn.Size = New System.Drawing.Size(64, 27)
        Me.Refresh7_btn.TabIndex = 2
        Me.Refresh7_btn.TabStop = False
        Me.Refresh7_btn.Text = "초기화"
        Me.Refresh7_btn.UseVisualStyleBackColor = True
        '
        'Horse7_btn
        '
        Me.Horse7_btn.BackgroundImage = CType(resources.GetObject("Horse7_btn.BackgroundImage"), System.Drawing.Image)
        Me.Horse7_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Horse7_btn.Location = New System.Drawing.Point(368, 467)
        Me.Horse7_btn.Name = "Horse7_btn"
        Me.Horse7_btn.Size = New System.Drawing.Size(27, 27)
        Me.Horse7_btn.TabIndex = 10
        Me.Horse7_btn.TabStop = False
        Me.Horse7_btn.UseVisualStyleBackColor = True
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'Stop1_btn
        '
        Me.Stop1_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Stop1_btn.Location = New System.Drawing.Point(298, 196)
        Me.Stop1_btn.Name = "Stop1_btn"
        Me.Stop1_btn.Size = New System.Drawing.Size(64, 27)
        Me.Stop1_btn.TabIndex = 18
        Me.Stop1_btn.TabStop = False
        Me.Stop1_btn.Text = "중지"
        Me.Stop1_btn.UseVisualStyleBackColor = True
        '
        'Stop2_btn
        '
        Me.Stop2_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Stop2_btn.Location = New System.Drawing.Point(298, 242)
        Me.Stop2_btn.Name = "Stop2_btn"
        Me.Stop2_btn.Size = New System.Drawing.Size(64, 27)
        Me.Stop2_btn.TabIndex = 18
        Me.Stop2_btn.TabStop = False
        Me.Stop2_btn.Text = "중지"
        Me.Stop2_btn.UseVisualStyleBackColor = True
        '
        'Stop3_btn
        '
        Me.Stop3_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Stop3_btn.Location = New System.Drawing.Point(298, 287)
        Me.Stop3_btn.Name = "Stop3_btn"
        Me.Stop3_btn.Size = New System.Drawing.Size(64, 27)
        Me.Stop3_btn.TabIndex = 18
        Me.Stop3_btn.TabStop = False
        Me.Stop3_btn.Text = "중지"
        Me.Stop3_btn.UseVisualStyleBackColor = True
        '
        'Stop4_btn
        '
        Me.Stop4_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Stop4_btn.Location = New System.Drawing.Point(298, 331)
        Me.Stop4_btn.Name = "Stop4_btn"
        Me.Stop4_btn.Size = New System.Drawing.Size(64, 27)
        Me.Stop4_btn.TabIndex = 18
        Me.Stop4_btn.TabStop = False
        Me.Stop4_btn.Text = "중지"
        Me.Stop4_btn.UseVisualStyleBackColor = True
        '
        'Stop5_btn
        '
        Me.Stop5_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Stop5_btn.Location = New System.Drawing.Point(298, 377)
        Me.Stop5_btn.Name = "Stop5_btn"
        Me.Stop5_btn.Size = New System.Drawing.Size(64, 27)
        Me.Stop5_btn.TabIndex = 18
        Me.Stop5_btn.TabStop = False
        Me.Stop5_btn.Text = "중지"
        Me.Stop5_btn.UseVisualStyleBackColor = True
        '
        'Stop6_btn
        '
        Me.Stop6_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Stop6_btn.Location = New System.Drawing.Point(298, 420)
        Me.Stop6_btn.Name = "Stop6_btn"
        Me.Stop6_btn.Size = New System.Drawing.Size(64, 27)
        Me.Stop6_btn.TabIndex = 18
        Me.Stop6_btn.TabStop = False
        Me.Stop6_btn.Text = "중지"
        Me.Stop6_btn.UseVisualStyleBackColor = True
        '
        'Stop7_btn
        '
        Me.Stop7_btn.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Stop7_btn.Location = New System.Drawing.Point(298, 467)
        Me.Stop7_btn.Name = "Stop7_btn"
        Me.Stop7_btn.Size = New System.Drawing.Size(64, 27)
        Me.Stop7_btn.TabIndex = 18
        Me.Stop7_btn.TabStop = False
        Me.Stop7_btn.Text = "중지"
        Me.Stop7_btn.UseVisualStyleBackColor = True
        '
        'Custom1_tmr
        '
        Me.Custom1_tmr.Interval = 1000
        '
        'Custom2_tmr
        '
        Me.Custom2_tmr.Interval = 1000
        '
        'MrPha_tmr
        '
        Me.MrPha_tmr.Enabled = True
        Me.MrPha_tmr.Interval = 1000
        '
        'MrPha_chk
        '
        Me.MrPha_chk.AutoSize = True
        Me.MrPha_chk.Location = New System.Drawing.Point(23, 163)
        Me.MrPha_chk.Name = "MrPha_chk"
        Me.MrPha_chk.Size = New System.Drawing.Size(152, 16)
        Me.MrPha_chk.TabIndex = 19
        Me.MrPha_chk.TabStop = False
        Me.MrPha_chk.Text = "파트리지오 알림 보이기"
        Me.MrPha_chk.UseVisualStyleBackColor = True
        '
        'Custom1_btn
        '
        Me.Custom1_btn.Image = CType(resources.GetObject("Custom1_btn.Image"), System.Drawing.Image)
        Me.Custom1_btn.Location = New System.Drawing.Point(396, 9)
        Me.Custom1_btn.Name = "Custom1_btn"
        Me.Custom1_btn.Size = New System.Drawing.Size(50, 50)
        Me.Custom1_btn.TabIndex = 20
        Me.Custom1_btn.TabStop = False
        Me.Custom1_btn.UseVisualStyleBackColor = True
        '
        'Custom2_btn
        '
        Me.Custom2_btn.Image = CType(resources.GetObject("Custom2_btn.Image"), System.Drawing.Image)
        Me.Custom2_btn.Location = New System.Drawing.Point(396, 67)
        Me.Custom2_btn.Name = "Custom2_btn"
        Me.Custom2_btn.Size = New System.Drawing.Size(50, 50)
        Me.Custom2_btn.TabIndex = 20
        Me.Custom2_btn.TabStop = False
        Me.Custom2_btn.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.Location = New System.Drawing.Point(339, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "커스텀 1"
        '
        'Custom1_lbl
        '
        Me.Custom1_lbl.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Custom1_lbl.ForeColor = System.Drawing.Color.Blue
        Me.Custom1_lbl.Location = New System.Drawing.Point(338, 41)
        Me.Custom1_lbl.Name = "Custom1_lbl"
        Me.Custom1_lbl.Size = New System.Drawing.Size(57, 12)
        Me.Custom1_lbl.TabIndex = 12
        Me.Custom1_lbl.Text = "활성화"
        Me.Custom1_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Custom1_lbl.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.Location = New System.Drawing.Point(338, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "커스텀 2"
        '
        'Custom2_lbl
        '
        Me.Custom2_lbl.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Custom2_lbl.ForeColor = System.Drawing.Color.Blue
        Me.Custom2_lbl.Location = New System.Drawing.Point(337, 101)
        Me.Custom2_lbl.Name = "Custom2_lbl"
        Me.Custom2_lbl.Size = New System.Drawing.Size(57, 12)
        Me.Custom2_lbl.TabIndex = 12
        Me.Custom2_lbl.Text = "활성화"
        Me.Custom2_lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Custom2_lbl.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(171, 513)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(121, 119)
        Me.PictureBox3.TabIndex = 21
        Me.PictureBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(396, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(49, 49)
        Me.Button2.TabIndex = 23
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.Location = New System.Drawing.Point(350, 142)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 24)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "보스" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "타이머"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckLive
        '
        Me.CheckLive.Enabled = True
        Me.CheckLive.Interval = 10000
        '
        'OnAir_btn
        '
        Me.OnAir_btn.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.OnAir_btn.Location = New System.Drawing.Point(405, 537)
        Me.OnAir_btn.Name = "OnAir_btn"
        Me.OnAir_btn.Size = New System.Drawing.Size(55, 28)
        Me.OnAir_btn.TabIndex = 24
        Me.OnAir_btn.Text = "이동"
        Me.OnAir_btn.UseVisualStyleBackColor = True
        Me.OnAir_btn.Visible = False
        '
        'OnAir_Pic
        '
        Me.OnAir_Pic.Image = CType(resources.GetObject("OnAir_Pic.Image"), System.Drawing.Image)
        Me.OnAir_Pic.Location = New System.Drawing.Point(301, 537)
        Me.OnAir_Pic.Name = "OnAir_Pic"
        Me.OnAir_Pic.Size = New System.Drawing.Size(98, 28)
        Me.OnAir_Pic.TabIndex = 25
        Me.OnAir_Pic.TabStop = False
        Me.OnAir_Pic.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(512, 644)
        Me.Controls.Add(Me.OnAir_Pic)
        Me.Controls.Add(Me.OnAir_btn)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Custom2_btn)
        Me.Controls.Add(Me.Custom1_btn)
        Me.Controls.Add(Me.MrPha_chk)
        Me.Controls.Add(Me.Stop7_btn)
        Me.Controls.Add(Me.Stop6_btn)
        Me.Controls.Add(Me.Stop5_btn)
        Me.Controls.Add(Me.Stop4_btn)
        Me.Controls.Add(Me.Stop3_btn)
        Me.Controls.Add(Me.Stop2_btn)
        Me.Controls.Add(Me.Stop1_btn)
        Me.Controls.Add(Me.Is24h_chk)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Quick_btn)
        Me.Controls.Add(Me.Maid_btn)
        Me.Controls.Add(Me.Custom2_lbl)
        Me.Controls.Add(Me.Custom1_lbl)
        Me.Controls.Add(Me.Sr_lbl)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Quick_lbl)
        Me.Controls.Add(Me.Maid_lbl)
        Me.Controls.Add(Me.Adv_lbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Sr_btn)
        Me.Controls.Add(Me.BAdv_btn)
        Me.Controls.Add(Me.Horse7_btn)
        Me.Controls.Add(Me.Horse6_btn)
        Me.Controls.Add(Me.Horse5_btn)
        Me.Controls.Add(Me.Horse4_btn)
        Me.Controls.Add(Me.Horse3_btn)
        Me.Controls.Add(Me.Horse2_btn)
        Me.Controls.Add(Me.Horse1_btn)
        Me.Controls.Add(Me.LoyalTrade_chk)
        Me.Controls.Add(Me.Overlay_chk)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AllDel_btn)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Refresh7_btn)
        Me.Controls.Add(Me.Refresh6_btn)
        Me.Controls.Add(Me.Refresh5_btn)
        Me.Controls.Add(Me.Refresh4_btn)
        Me.Controls.Add(Me.Refresh3_btn)
        Me.Controls.Add(Me.Apply7_btn)
        Me.Controls.Add(Me.Refresh2_btn)
        Me.Controls.Add(Me.Apply6_btn)
        Me.Controls.Add(Me.Refresh1_btn)
        Me.Controls.Add(Me.Apply5_btn)
        Me.Controls.Add(Me.Apply4_btn)
        Me.Controls.Add(Me.Apply3_btn)
        Me.Controls.Add(Me.Item7_lbl)
        Me.Controls.Add(Me.Apply2_btn)
        Me.Controls.Add(Me.Item6_lbl)
        Me.Controls.Add(Me.Apply1_btn)
        Me.Controls.Add(Me.Item5_lbl)
        Me.Controls.Add(Me.Item4_lbl)
        Me.Controls.Add(Me.Item3_lbl)
        Me.Controls.Add(Me.Item2_lbl)
        Me.Controls.Add(Me.Item7_txt)
        Me.Controls.Add(Me.Quicktime_lbl)
        Me.Controls.Add(Me.Item6_txt)
        Me.Controls.Add(Me.Item1_lbl)
        Me.Controls.Add(Me.Item5_txt)
        Me.Controls.Add(Me.Item4_txt)
        Me.Controls.Add(Me.Item3_txt)
        Me.Controls.Add(Me.Item2_txt)
        Me.Controls.Add(Me.Item1_txt)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "검은사막 비글 타이머 (By. Rallemex)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OnAir_Pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
