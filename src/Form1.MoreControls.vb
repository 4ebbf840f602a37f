Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Quicktime_lbl As Label
    Friend WithEvents TimerQ As Timer
    Friend WithEvents Is24h_chk As CheckBox
    Friend WithEvents Item6_txt As TextBox
    Friend WithEvents Item6_lbl As Label
    Friend WithEvents Apply6_btn As Button
    Friend WithEvents Refresh6_btn As Button
    Friend WithEvents Horse6_btn As Button
    Friend WithEvents Item7_txt As TextBox
    Friend WithEvents Item7_lbl As Label
    Friend WithEvents Apply7_btn As Button
    Friend WithEvents Refresh7_btn As Button
    Friend WithEvents Horse7_btn As Button
    Friend WithEvents Timer6 As Timer
    Friend WithEvents Timer7 As Timer
    Friend WithEvents Stop1_btn As Button
    Friend WithEvents Stop2_btn As Button
    Friend WithEvents Stop3_btn As Button
    Friend WithEvents Stop4_btn As Button
    Friend WithEvents Stop5_btn As Button
    Friend WithEvents Stop6_btn As Button
    Friend WithEvents Stop7_btn As Button
    Friend WithEvents Custom1_tmr As Timer
    Friend WithEvents Custom2_tmr As Timer
    Friend WithEvents MrPha_tmr As Timer
    Friend WithEvents MrPha_chk As CheckBox
    Friend WithEvents Custom1_btn As Button
    Friend WithEvents Custom2_btn As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Custom1_lbl As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Custom2_lbl As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents CheckLive As Timer
    Friend WithEvents OnAir_btn As Button
    Friend WithEvents OnAir_Pic As PictureBox
End Class
