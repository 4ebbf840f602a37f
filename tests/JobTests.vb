''' <summary>One test a job (see JOBS.md), each through Form1 as the program joins it.</summary>
<Collection("UI")>
Public Class JobTests
    Private Shared ReadOnly RunFolder As String = Environment.GetEnvironmentVariable("HOME")

    <Fact>
    Public Sub ItemTimerCountsDownFromTheDefaultMinutesToDone()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Apply1_btn.PerformClick()
                 Assert.Equal("", main.Item1_lbl.Text)
                 main.Item1_txt.Text = "물약"
                 main.Apply1_btn.PerformClick()
                 Assert.Equal("14:00", main.Item1_lbl.Text)
                 Assert.Equal("14:00", Forms.Form2.Time1_lbl.Text)
                 Assert.True(WaitFor(Function() main.Item1_lbl.Text = "13:59", 3))
                 Assert.Equal("물약", Forms.Form2.Item1_lbl.Text)
                 Do While main.Timer1.Enabled
                     Tick(main.Timer1)
                 Loop
                 Assert.Equal("Done!", main.Item1_lbl.Text)
                 Assert.Equal(Color.Red, main.Item1_lbl.ForeColor)
                 Assert.Equal("", Forms.Form2.Time1_lbl.Text)
                 Assert.True(Forms.frmMSGctrl.Visible)
                 Assert.Contains("물약", Forms.frmMSGctrl.Msg_lbl.Text)
                 Assert.Equal({"재등록 여부"}, Dialogs(Sub() main.Apply1_btn.PerformClick(), Answer(DialogResult.Yes)))
                 Assert.Equal("14:00", main.Item1_lbl.Text)
                 Assert.True(main.Timer1.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub HorseTimerCountsDownFromEightThirty()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Item7_txt.Text = "말"
                 main.Horse7_btn.PerformClick()
                 Assert.Equal("08:30", main.Item7_lbl.Text)
                 Assert.Equal("08:30", Forms.Form2.Time7_lbl.Text)
                 Tick(main.Timer7)
                 Assert.Equal("08:29", main.Item7_lbl.Text)
                 Do While main.Timer7.Enabled
                     Tick(main.Timer7)
                 Loop
                 Assert.Equal("Done!", main.Item7_lbl.Text)
                 Assert.Contains("말", Forms.frmMSGctrl.Msg_lbl.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ResetStopAndResetAllPutRowsBackToIdle()
        OnUI(Sub()
                 Dim main = StartMain()
                 For Each row In {main.Item2_txt, main.Item3_txt, main.Item4_txt}
                     row.Text = "아이템"
                 Next
                 main.Apply2_btn.PerformClick()
                 main.Apply3_btn.PerformClick()
                 main.Apply4_btn.PerformClick()
                 Tick(main.Timer2)
                 main.Stop2_btn.PerformClick()
                 Assert.Equal("", main.Item2_lbl.Text)
                 Assert.False(main.Timer2.Enabled)
                 Assert.Equal("", Forms.Form2.Time2_lbl.Text)
                 Assert.Equal("아이템", main.Item2_txt.Text)
                 Assert.Equal(14, M2)
                 Assert.Equal(0, S2)
                 main.Refresh3_btn.PerformClick()
                 Assert.Equal("", main.Item3_lbl.Text)
                 Assert.Equal("", main.Item3_txt.Text)
                 Assert.False(main.Timer3.Enabled)
                 main.AllDel_btn.PerformClick()
                 Assert.Equal("", main.Item4_lbl.Text)
                 Assert.Equal("", main.Item4_txt.Text)
                 Assert.Equal("", main.Item2_txt.Text)
                 Assert.False(main.Timer4.Enabled)
                 Assert.Equal("", Forms.Form2.Time4_lbl.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickTakesAMinuteOff()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Item5_txt.Text = "아이템"
                 main.Apply5_btn.PerformClick()
                 DoubleClick(main.Item5_lbl)
                 Assert.Equal("13:00", main.Item5_lbl.Text)
                 Assert.Equal("13:00", Forms.Form2.Time5_lbl.Text)
                 main.Quick_btn.PerformClick()
                 DoubleClick(main.Quicktime_lbl)
                 Assert.Equal("13:00", main.Quicktime_lbl.Text)
                 main.Item6_txt.Text = "아이템"
                 main.Apply6_btn.PerformClick()
                 For i = 1 To 14
                     DoubleClick(main.Item6_lbl)
                 Next
                 Assert.Equal("01:00", main.Item6_lbl.Text)
                 For i = 1 To 60
                     Tick(main.Timer6)
                 Next
                 Assert.Equal("Done!", main.Item6_lbl.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub QuickTimerStartsStopsAndEnds()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Quick_btn.PerformClick()
                 Assert.Equal("14:00", main.Quicktime_lbl.Text)
                 Assert.Equal("퀵 타이머", Forms.Form2.ItemQ_lbl.Text)
                 Assert.True(main.TimerQ.Enabled)
                 main.Quick_btn.PerformClick()
                 Assert.Equal("", main.Quicktime_lbl.Text)
                 Assert.False(main.TimerQ.Enabled)
                 main.Quick_btn.PerformClick()
                 Do While main.TimerQ.Enabled
                     Tick(main.TimerQ)
                 Loop
                 Assert.Equal("Done!", main.Quicktime_lbl.Text)
                 Assert.Equal("퀵 타이머가 완료되었습니다.", Forms.frmMSGctrl.Msg_lbl.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CooldownsArmCancelAndFire()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.BAdv_btn.PerformClick()
                 Assert.True(main.Adv_lbl.Visible)
                 Assert.True(main.adv_timer.Enabled)
                 Assert.Equal(3600000, main.adv_timer.Interval)
                 main.BAdv_btn.PerformClick()
                 Assert.False(main.Adv_lbl.Visible)
                 Assert.False(main.adv_timer.Enabled)
                 For Each cooldown In {(main.BAdv_btn, main.adv_timer, "흑정령 모험"), (main.Sr_btn, main.sr_timer, "서버 이동"), (main.Maid_btn, main.Maid_timer, "메이드")}
                     cooldown.Item1.PerformClick()
                     Tick(cooldown.Item2)
                     Assert.False(cooldown.Item2.Enabled)
                     Assert.Contains(cooldown.Item3, Forms.frmMSGctrl.Msg_lbl.Text)
                 Next
                 Assert.False(main.Maid_lbl.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ClockAlertsAreStoredAndRestored()
        OnUI(Sub()
                 Dim main = StartMain()
                 Assert.True(main.LoyalTrade.Enabled)
                 main.LoyalTrade_chk.Checked = False
                 main.MrPha_chk.Checked = False
                 Assert.False(main.LoyalTrade.Enabled)
                 Assert.False(main.MrPha_tmr.Enabled)
                 Assert.Equal(0.0F, Settings.OnLoyalTrade)
                 Assert.Equal("0", Settings.OnMrPha)
                 main = Restart()
                 Assert.False(main.LoyalTrade_chk.Checked)
                 Assert.False(main.MrPha_tmr.Enabled)
                 main.MrPha_chk.Checked = True
                 main = Restart()
                 Assert.True(main.MrPha_tmr.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub CustomAlarmIsCheckedSetStoredAndFires()
        OnUI(Sub()
                 Dim main = StartMain()
                 Settings.CM1 = "7"
                 main.Custom1_btn.PerformClick()
                 Dim dialog = Forms.AddCustom
                 Assert.Equal("7", dialog.CM_txt.Text)
                 dialog.CH_txt.Text = "" : dialog.CM_txt.Text = "" : dialog.CS_txt.Text = ""
                 Assert.Equal({"Error"}, Dialogs(Sub() dialog.Button1.PerformClick(), Answer(DialogResult.OK)))
                 dialog.CS_txt.Text = "하나"
                 Assert.Equal({"Error"}, Dialogs(Sub() dialog.Button1.PerformClick(), Answer(DialogResult.OK)))
                 Assert.True(dialog.Visible)
                 Assert.False(EnabledCT1)
                 dialog.CS_txt.Text = "1"
                 dialog.Button1.PerformClick()
                 Assert.False(dialog.Visible)
                 Assert.True(main.Custom1_lbl.Visible)
                 Assert.Equal("1", Settings.CS1)
                 Assert.Equal("0", Settings.CH1)
                 Assert.True(WaitFor(Function() Forms.frmMSGctrl.Visible, 4))
                 Assert.Equal("커스텀 알람 시간입니다.", Forms.frmMSGctrl.Msg_lbl.Text)
                 Assert.False(main.Custom1_lbl.Visible)
                 main.Custom2_btn.PerformClick()
                 Forms.AddCustom.CH_txt.Text = "1"
                 Forms.AddCustom.Button1.PerformClick()
                 Assert.True(main.Custom2_tmr.Enabled)
                 main.Custom2_btn.PerformClick()
                 Assert.False(main.Custom2_tmr.Enabled)
                 Assert.False(main.Custom2_lbl.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub OverlayAndItsClockFollowTheCheckboxes()
        OnUI(Sub()
                 Dim main = StartMain()
                 Assert.True(Forms.Form2.Visible)
                 main.Overlay_chk.Checked = False
                 Assert.Empty(Application.OpenForms.OfType(Of Form2)())
                 Assert.Equal(0.0F, Settings.Overlay)
                 main.Overlay_chk.Checked = True
                 Assert.True(Forms.Form2.Visible)
                 Assert.Equal(1.0F, Settings.Overlay)
                 main.Is24h_chk.Checked = False
                 Tick(Forms.Form2.Timer1)
                 Assert.Matches("^현재시각 \d\d:\d\d:\d\d (AM|PM)$", Forms.Form2.NowTimer_lbl.Text)
                 main.Is24h_chk.Checked = True
                 Tick(Forms.Form2.Timer1)
                 Assert.Matches("^현재시각 \d\d:\d\d:\d\d$", Forms.Form2.NowTimer_lbl.Text)
                 Settings.OLeft = 300 : Settings.OTop = 200
                 Restart()
                 Assert.Equal(New Point(300, 200), Forms.Form2.Location)
             End Sub)
    End Sub

    <Fact>
    Public Sub SettingsWindowIsRefusedWhileACountShowsAndSetsTheDefaultMinutes()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Quick_btn.PerformClick()
                 Assert.Equal({"오류"}, Dialogs(Sub() main.Button1.PerformClick(), Answer(DialogResult.OK)))
                 Assert.Empty(Application.OpenForms.OfType(Of Form3)())
                 main.Quick_btn.PerformClick()
                 main.Button1.PerformClick()
                 Assert.Equal("14", Forms.Form3.Time_txt.Text)
                 Forms.Form3.Time_txt.Text = "5"
                 Forms.Form3.Button1.PerformClick()
                 Assert.Equal(5.0F, Settings.DefaultTime)
                 main.Item1_txt.Text = "아이템"
                 main.Apply1_btn.PerformClick()
                 Assert.Equal("05:00", main.Item1_lbl.Text)
                 main.Quick_btn.PerformClick()
                 Assert.Equal("05:00", main.Quicktime_lbl.Text)
                 main = Restart()
                 Assert.Equal(5, Setmin)
                 main.Button1.PerformClick()
                 Forms.Form3.Button2.PerformClick()
                 Assert.True(Forms.Form4.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub EnterMovesTheOverlayToThePositionWindow()
        OnUI(Sub()
                 StartMain()
                 Dim position = Forms.Form4
                 position.Show()
                 position.Location = New Point(400, 300)
                 Dim titles = Dialogs(Sub() PressEnter(Function() position.IsDisposed), Answer(DialogResult.OK))
                 Assert.Equal({"위치 변경 완료"}, titles)
                 Assert.Equal(New Point(407, 333), Forms.Form2.Location)
                 Assert.Equal(407.0, Settings.OLeft)
                 Assert.Equal(333.0, Settings.OTop)
             End Sub)
    End Sub

    <Fact>
    Public Sub BossOverlayIsShownStoredAndPlaced()
        OnUI(Sub()
                 Dim main = StartMain()
                 Assert.True(Forms.BossTimerOverLay.Visible)
                 main.Button2.PerformClick()
                 Dim boss = Forms.BossTimer
                 Assert.True(boss.Enabled_chk.Checked)
                 boss.Enabled_chk.Checked = False
                 Assert.Empty(Application.OpenForms.OfType(Of BossTimerOverLay)())
                 Assert.Equal(0.0F, Settings.BOverlay)
                 boss.OP_num.Value = 40
                 Assert.Equal(40, Settings.OPValue)
                 boss.Enabled_chk.Checked = True
                 Assert.Equal(1.0F, Settings.BOverlay)
                 Assert.Equal(0.6, Forms.BossTimerOverLay.Opacity, 2)
                 Assert.NotNull(Forms.BossTimerOverLay.PictureBox1.Image)
                 boss.Button1.PerformClick()
                 Dim position = Forms.BossTimerOverLaySetting
                 position.Location = New Point(500, 100)
                 Dim titles = Dialogs(Sub() PressEnter(Function() position.IsDisposed), Answer(DialogResult.OK))
                 Assert.Equal({"위치 변경 완료"}, titles)
                 Assert.Equal(New Point(508, 131), Forms.BossTimerOverLay.Location)
                 Assert.Equal(508.0, Settings.BLeft)
                 Settings.BOverlay = 1
                 Restart()
                 Assert.Equal(New Point(508, 131), Forms.BossTimerOverLay.Location)
             End Sub)
    End Sub

    <Fact>
    Public Sub NoticeIsTopmostAndNamesWhatIsDue()
        OnUI(Sub()
                 StartMain()
                 MT = 9
                 BName = "가모스"
                 Forms.frmMSGctrl.Show()
                 Assert.True(Forms.frmMSGctrl.TopMost)
                 Assert.Equal("가모스 출현 10분 전입니다.", Forms.frmMSGctrl.Msg_lbl.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LiveCheckShowsOnAirAndTheLinksOpenTheChannel()
        OnUI(Sub()
                 Dim main = StartMain()
                 Dim live = IO.Path.Combine(RunFolder, "live")
                 IO.File.WriteAllText(live, "examplestreamer" & vbLf)
                 Tick(main.CheckLive)
                 Assert.True(WaitFor(Function() main.OnAir_Pic.Visible, 5))
                 Assert.True(main.OnAir_btn.Visible)
                 ' With the API out of reach the program goes on and the marks stay.
                 Dim proxy = Net.WebRequest.DefaultWebProxy
                 Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:1")
                 Try
                     Tick(main.CheckLive)
                 Finally
                     Net.WebRequest.DefaultWebProxy = proxy
                 End Try
                 WaitFor(Function() False, 1)
                 Assert.True(main.OnAir_Pic.Visible)
                 Dim log = IO.Path.Combine(RunFolder, "explorer.log")
                 IO.File.Delete(log)
                 main.OnAir_btn.PerformClick()
                 Assert.True(WaitFor(Function() IO.File.Exists(log), 5))
                 Assert.Equal("http://twitch.tv/examplestreamer", IO.File.ReadAllText(log).Trim())
                 IO.File.WriteAllText(live, "otherstreamer" & vbLf)
                 Tick(main.CheckLive)
                 Assert.True(WaitFor(Function() Not main.OnAir_Pic.Visible, 5))
                 Assert.False(main.OnAir_btn.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub GuildCodeIsRefused()
        OnUI(Sub()
                 Dim main = StartMain()
                 For Each code In {"1234", ""}
                     Dim titles = Dialogs(Sub() DoubleClick(main.Label2), Answer(DialogResult.OK, code), Answer(DialogResult.OK))
                     Assert.Equal({"길드 인증", "인증 실패"}, titles)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickSwapsThePictures()
        OnUI(Sub()
                 Dim main = StartMain()
                 DoubleClick(main.PictureBox1)
                 Assert.False(main.PictureBox1.Visible)
                 Assert.True(main.PictureBox2.Visible)
                 DoubleClick(main.PictureBox2)
                 Assert.True(main.PictureBox1.Visible)
                 Assert.False(main.PictureBox2.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ItemNamesAreKeptForTheNextStart()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Item1_txt.Text = "물약"
                 main.Item7_txt.Text = "말"
                 main.Is24h_chk.Checked = False
                 main = Restart()
                 Assert.Equal("물약", main.Item1_txt.Text)
                 Assert.Equal("말", main.Item7_txt.Text)
                 Assert.False(main.Is24h_chk.Checked)
             End Sub)
    End Sub

    ''' <summary>Holds Enter down on the X display until done, as a user pressing it does.</summary>
    Private Shared Sub PressEnter(done As Func(Of Boolean))
        Process.Start("xdotool", "keydown Return").WaitForExit()
        Try
            WaitFor(done, 5)
        Finally
            Process.Start("xdotool", "keyup Return").WaitForExit()
        End Try
    End Sub
End Class
